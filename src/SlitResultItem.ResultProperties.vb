' Turns the slit result entry into database-ready values, depending on which result kind is picked
' in CboResultAs. ResultAs maps combo positions 0 to 3 onto the codes CFG, NFG, TM and KFG, and
' every other getter reads ResultAs first. Each getter then returns the trimmed text of that
' kind's own control, or DBNull.Value when the kind has no such field. Width, thickness and length
' are parsed out of the size text by GetWidth, GetThick and GetLength.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports FenvoRix.GlobalFunction

Partial Public Class SlitResultItem
  Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "


#End Region

  ''' <summary>
  ''' The getter treats any position other than 0 to 3 as "NONE", so a combo with nothing picked
  ''' yields "NONE" and all dependent getters return DBNull.Value.
  ''' </summary>
  Public Property ResultAs() As String
    Get
      If Me.CboResultAs.SelectedIndex = 0 Then
        Return "CFG"
      ElseIf Me.CboResultAs.SelectedIndex = 1 Then
        Return "NFG"
      ElseIf Me.CboResultAs.SelectedIndex = 2 Then
        Return "TM"
      ElseIf Me.CboResultAs.SelectedIndex = 3 Then
        Return "KFG"
      Else
        Return "NONE"
      End If
    End Get
    Set(ByVal Value As String)
      ' The setter only sets Visible to True on the chosen kind's panel and leaves the other
      ' panels as they are. Any unrecognised code selects position 4, which the getter reads back
      ' as "NONE".
      If Value = "CFG" Then
        Me.CboResultAs.SelectedIndex = 0
        Me.PnlCFG.Visible = True
      ElseIf Value = "NFG" Then
        Me.CboResultAs.SelectedIndex = 1
        Me.PnlNFG.Visible = True
      ElseIf Value = "TM" Then
        Me.CboResultAs.SelectedIndex = 2
        Me.PnlTM.Visible = True
      ElseIf Value = "KFG" Then
        Me.CboResultAs.SelectedIndex = 3
        Me.PnlKFG.Visible = True
      Else
        Me.CboResultAs.SelectedIndex = 4
      End If
    End Set
  End Property

  ''' <summary>
  ''' Only CFG carries a customer PO number; every other kind returns DBNull.Value so the value is
  ''' written as null.
  ''' </summary>
  Public ReadOnly Property CustPoNo() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return Me.CboCustPoNo.Text.Trim
      Else
        Return DBNull.Value
      End If
    End Get
  End Property

  ''' <summary>
  ''' CFG and KFG each read their own part-code lookup. NFG, TM and NONE return DBNull.Value.
  ''' </summary>
  Public ReadOnly Property PartCode() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return Me.LuePartCode.Text.Trim
      ElseIf Me.ResultAs = "KFG" Then
        Return Me.luePartCodeKFG.Text.Trim
      Else
        Return DBNull.Value
      End If
    End Get
  End Property

  ''' <summary>
  ''' The getter returns text only for TM, but the setter fills the box whatever kind is current. It
  ''' calls Value.ToString, so it needs a non-Nothing value.
  ''' </summary>
  Public Property TempMatNo() As Object
    Get
      If Me.ResultAs = "TM" Then
        Return Me.TbxTempMatNo.Text.Trim
      Else
        Return DBNull.Value
      End If
    End Get
    Set(ByVal Value As Object)
      Me.TbxTempMatNo.Text = Value.ToString
    End Set
  End Property

  ''' <summary>
  ''' CFG and KFG parse the width from the size text with GetWidth. NFG and TM read a separate width
  ''' box through Val, which keeps only the leading number: "125.5mm" gives 125.5 and "" gives 0.
  ''' </summary>
  Public ReadOnly Property SlitWidth() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return GetWidth(Me.TbxSizeCFG.Text.Trim())
      ElseIf Me.ResultAs = "NFG" Then
        Return Val(Me.TbxWidthNFG.Text.Trim)
      ElseIf Me.ResultAs = "TM" Then
        Return Val(Me.TbxWidthTM.Text.Trim)
      ElseIf Me.ResultAs = "KFG" Then
        Return GetWidth(Me.tbxSizeKFG.Text.Trim)
      Else
        Return DBNull.Value
      End If
    End Get
  End Property

  ''' <summary>
  ''' Returns the raw trimmed size text of the current kind, before any parsing.
  ''' </summary>
  Public ReadOnly Property SlitSize() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return Me.TbxSizeCFG.Text.Trim
      ElseIf Me.ResultAs = "NFG" Then
        Return Me.TbxSizeNFG.Text.Trim
      ElseIf Me.ResultAs = "TM" Then
        Return Me.TbxSizeTM.Text.Trim
      ElseIf Me.ResultAs = "KFG" Then
        Return Me.tbxSizeKFG.Text.Trim
      Else
        Return DBNull.Value
      End If
    End Get
  End Property
  ''' <summary>
  ''' The same size text is split by GetThick here, by GetWidth in SlitSizeW and by GetLength in
  ''' SlitSizeL. For CFG and KFG, SlitSizeW therefore matches SlitWidth.
  ''' </summary>
  Public ReadOnly Property SlitSizeT() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return GetThick(Me.TbxSizeCFG.Text.Trim)
      ElseIf Me.ResultAs = "NFG" Then
        Return GetThick(Me.TbxSizeNFG.Text.Trim)
      ElseIf Me.ResultAs = "TM" Then
        Return GetThick(Me.TbxSizeTM.Text.Trim)
      ElseIf Me.ResultAs = "KFG" Then
        Return GetThick(Me.tbxSizeKFG.Text.Trim)
      Else
        Return DBNull.Value
      End If
    End Get
  End Property
  Public ReadOnly Property SlitSizeW() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return GetWidth(Me.TbxSizeCFG.Text.Trim)
      ElseIf Me.ResultAs = "NFG" Then
        Return GetWidth(Me.TbxSizeNFG.Text.Trim)
      ElseIf Me.ResultAs = "TM" Then
        Return GetWidth(Me.TbxSizeTM.Text.Trim)
      ElseIf Me.ResultAs = "KFG" Then
        Return GetWidth(Me.tbxSizeKFG.Text.Trim)
      Else
        Return DBNull.Value
      End If
    End Get
  End Property
  Public ReadOnly Property SlitSizeL() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return GetLength(Me.TbxSizeCFG.Text.Trim)
      ElseIf Me.ResultAs = "NFG" Then
        Return GetLength(Me.TbxSizeNFG.Text.Trim)
      ElseIf Me.ResultAs = "TM" Then
        Return GetLength(Me.TbxSizeTM.Text.Trim)
      ElseIf Me.ResultAs = "KFG" Then
        Return GetLength(Me.tbxSizeKFG.Text.Trim)
      Else
        Return DBNull.Value
      End If
    End Get
  End Property

  ''' <summary>
  ''' Returns the spin control's text as a string, not as a number.
  ''' </summary>
  Public ReadOnly Property CutW() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return Me.SpnCutWCFG.Text.Trim
      ElseIf Me.ResultAs = "NFG" Then
        Return Me.SpnCutWNFG.Text.Trim
      ElseIf Me.ResultAs = "TM" Then
        Return Me.SpnCutWTM.Text.Trim
      ElseIf Me.ResultAs = "KFG" Then
        Return Me.SpnCutWKFG.Text.Trim
      Else
        Return DBNull.Value
      End If
    End Get
  End Property

  ''' <summary>
  ''' Each kind keeps its own used-length box; NONE returns DBNull.Value.
  ''' </summary>
  Public ReadOnly Property UseL() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return Me.TbxUseLCFG.Text.Trim
      ElseIf Me.ResultAs = "NFG" Then
        Return Me.TbxUseLNFG.Text.Trim
      ElseIf Me.ResultAs = "TM" Then
        Return Me.TbxUseLTM.Text.Trim
      ElseIf Me.ResultAs = "KFG" Then
        Return Me.TbxUseLKFG.Text.Trim
      Else
        Return DBNull.Value
      End If
    End Get
  End Property

  ''' <summary>
  ''' Reads the current kind's own ID box.
  ''' </summary>
  Public ReadOnly Property ID() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return Me.TbxIDCFG.Text.Trim
      ElseIf Me.ResultAs = "NFG" Then
        Return Me.TbxIDNFG.Text.Trim
      ElseIf Me.ResultAs = "TM" Then
        Return Me.TbxIDTM.Text.Trim
      ElseIf Me.ResultAs = "KFG" Then
        Return Me.TbxIDKFG.Text.Trim
      Else
        Return DBNull.Value
      End If
    End Get
  End Property

  ''' <summary>
  ''' A blank OD box becomes DBNull.Value rather than an empty string. IIf evaluates both branches,
  ''' which is harmless here because both are plain reads.
  ''' </summary>
  Public Property FinalOD() As Object
    Get
      If Me.ResultAs = "CFG" Then
        Return IIf(Me.TbxODCFG.Text.Trim = "", DBNull.Value, Me.TbxODCFG.Text.Trim)
      ElseIf Me.ResultAs = "NFG" Then
        Return IIf(Me.TbxODNFG.Text.Trim = "", DBNull.Value, Me.TbxODNFG.Text.Trim)
      ElseIf Me.ResultAs = "TM" Then
        Return IIf(Me.TbxODTM.Text.Trim = "", DBNull.Value, Me.TbxODTM.Text.Trim)
      ElseIf Me.ResultAs = "KFG" Then
        Return IIf(Me.TbxODKFG.Text.Trim = "", DBNull.Value, Me.TbxODKFG.Text.Trim)
      Else
        Return DBNull.Value
      End If
    End Get
    Set(ByVal Value As Object)
      ' The setter writes the same value to all four OD boxes, so the value survives a later
      ' change of kind. Value must not be Nothing.
      Me.TbxODCFG.Text = Value.ToString
      Me.TbxODNFG.Text = Value.ToString
      Me.TbxODTM.Text = Value.ToString
      Me.TbxODKFG.Text = Value.ToString
    End Set
  End Property
End Class
