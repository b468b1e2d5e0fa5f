' Hosts a picture control that loads images from files or byte arrays and returns them as encoded
' bytes. Any image larger than LimitImageSize is shrunk to fit while keeping its aspect ratio.
' Images opened with the button are fitted as they load. Images loaded from bytes are fitted only
' when GetImageStream reads them, and that read also replaces the displayed picture. A zero width
' or height in the limit turns resizing off, and DBNull stands for "no image" in both directions.
Imports System.Drawing
Imports System.Windows.Forms

Public Class ImageBox

    Public Property Image() As Image
        Get
            Return PictureEdit1.Image
        End Get
        Set(ByVal value As Image)
            PictureEdit1.Image = value
        End Set
    End Property

    ''' <summary>
    ''' Zero in either dimension, which is the default, means no limit, so IsOverSize and
    ''' ResizeImage leave images untouched.
    ''' </summary>
    Private LimitSize As Size
    Public Property LimitImageSize() As Size
        Get
            Return LimitSize
        End Get
        Set(ByVal value As Size)
            LimitSize = value
        End Set
    End Property

    Private _ImageFormat As System.Drawing.Imaging.ImageFormat
    Public Property ImageFormat() As System.Drawing.Imaging.ImageFormat
        Get
            Return _ImageFormat
        End Get
        Set(ByVal value As System.Drawing.Imaging.ImageFormat)
            _ImageFormat = value
        End Set
    End Property

    Private Function IsOverSize(ByVal InputImage As Image) As Boolean
        If InputImage Is Nothing Then
            Return False
        End If

        If LimitSize.Height = 0 Or LimitSize.Width = 0 Then
            Return False
        End If


        ' Exceeding either dimension is enough; for example, 300x100 against a 200x200 limit
        ' counts as oversize.
        If InputImage.Width > LimitSize.Width Or InputImage.Height > LimitSize.Height Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Returns DBNull when the control is empty, otherwise a Byte array encoded in ImageFormat;
    ''' reading it can replace the displayed image with a shrunken copy.
    ''' </summary>
    Public ReadOnly Property GetImageStream() As Object
        Get
            If PictureEdit1.Image Is Nothing Then
                Return DBNull.Value
            End If

            Dim sm As New System.IO.MemoryStream
            If PictureEdit1.Image IsNot Nothing Then

                If IsOverSize(PictureEdit1.Image) Then
                    PictureEdit1.Image = ResizeImage(PictureEdit1.Image, LimitSize)
                End If
                PictureEdit1.Image.Save(sm, _ImageFormat)

            End If
            Return sm.ToArray
        End Get
    End Property

    Public Sub LoadImageFromStream(ByVal DataStream As Object)
        ' DBNull clears the current picture.
        If DataStream Is DBNull.Value Then
            PictureEdit1.Image = Nothing
            Exit Sub
        End If
        ' DataStream is late-bound and must be a Byte array. The stream is not disposed because an
        ' image created by Image.FromStream needs its stream to stay open.
        Dim t As New System.IO.MemoryStream(DataStream, 0, DataStream.Length)
        PictureEdit1.Image = Image.FromStream(t)
    End Sub

    Private Function ResizeImage(ByVal InputImage As Image, ByVal ToSize As Size) As Image
        If InputImage Is Nothing Then
            Return Nothing
        End If

        If ToSize.Height = 0 Or ToSize.Width = 0 Then
            Return InputImage
        End If

        ' This is the width-to-height ratio; an 800x400 image gives 2.
        Dim ImageRatio As Single = InputImage.Width / InputImage.Height
        Dim ResizeRatio As Size
        With ResizeRatio

            .Width = ToSize.Width
            .Height = ToSize.Height
        End With
        Dim backbuffer As Bitmap

        ' Fits the image inside ToSize without enlarging it. For 800x400 into 200x200, the width
        ' becomes 200 and the height 200/2 = 100, which fits. Single results are rounded when
        ' stored in the Integer fields.
        If InputImage.Width > ToSize.Width Then
            ResizeRatio.Width = ToSize.Width
            ResizeRatio.Height = ToSize.Width / ImageRatio
            If ResizeRatio.Height > ToSize.Height Then
                ResizeRatio.Height = ToSize.Height
                ResizeRatio.Width = ToSize.Height * ImageRatio
            End If
        Else
            ' For 100x300 into 200x200, the width stays 100, then the height is capped at 200 and
            ' the width becomes 200/3, rounded to 67.
            ResizeRatio.Width = InputImage.Width
            If InputImage.Height > ToSize.Height Then
                ResizeRatio.Height = ToSize.Height
                ResizeRatio.Width = ToSize.Height * ImageRatio
            Else
                ResizeRatio.Height = InputImage.Height

            End If
        End If

        ' A new bitmap is returned even when no shrinking was needed, so the caller gets a copy
        ' unless the limit is zero.
        backbuffer = New Bitmap(ResizeRatio.Width, ResizeRatio.Height)

        Dim g As Graphics = Graphics.FromImage(backbuffer)

        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic


        g.DrawImage(InputImage, 0, 0, ResizeRatio.Width, ResizeRatio.Height)
        g.Dispose()
        Return backbuffer
    End Function

    Private Sub BtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpen.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim TempImage As Image
            TempImage = Image.FromFile(OpenFileDialog1.FileName)
            PictureEdit1.Image = ResizeImage(TempImage, LimitSize)
            ' ResizeImage returns TempImage itself only when the limit is zero. Otherwise the
            ' original is disposed, which also releases the lock Image.FromFile holds on the file.
            If PictureEdit1.Image IsNot TempImage Then TempImage.Dispose()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        PictureEdit1.Image = Nothing
    End Sub

End Class
