' My.Resources of FenvoRix, written by hand (the design-time generator does not run under dotnet
' build). The resources are in "My Project/Resources.resx", embedded as FenvoRix.Resources.resources.
Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("FenvoRix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Private Function GetBitmap(ByVal name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name, resourceCulture), Global.System.Drawing.Bitmap)
        End Function

        ' The XML table of report parameters (DataSet "ReportParameterList").
        Friend ReadOnly Property ReportParameterList() As String
            Get
                Return ResourceManager.GetString("ReportParameterList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Blank() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Blank")
            End Get
        End Property

        Friend ReadOnly Property Book_Job() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Book_Job")
            End Get
        End Property

        Friend ReadOnly Property Header() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Header")
            End Get
        End Property

        Friend ReadOnly Property ISO_1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("ISO_1")
            End Get
        End Property

        Friend ReadOnly Property JQA_ISO14001() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("JQA_ISO14001")
            End Get
        End Property

        Friend ReadOnly Property JQA_ISO9001() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("JQA_ISO9001")
            End Get
        End Property

        Friend ReadOnly Property LORROZA_Logo() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("LORROZA_Logo")
            End Get
        End Property

        Friend ReadOnly Property RoHS() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("RoHS")
            End Get
        End Property

        Friend ReadOnly Property _1downarrow20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_1downarrow20")
            End Get
        End Property

        Friend ReadOnly Property _1uparrow20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("_1uparrow20")
            End Get
        End Property

        Friend ReadOnly Property add() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("add")
            End Get
        End Property

        Friend ReadOnly Property button_cancel20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("button_cancel20")
            End Get
        End Property

        Friend ReadOnly Property button_ok20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("button_ok20")
            End Get
        End Property

        Friend ReadOnly Property diskette() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("diskette")
            End Get
        End Property

        Friend ReadOnly Property edit_add20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("edit_add20")
            End Get
        End Property

        Friend ReadOnly Property edit_remove20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("edit_remove20")
            End Get
        End Property

        Friend ReadOnly Property print() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("print")
            End Get
        End Property

        Friend ReadOnly Property reload() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("reload")
            End Get
        End Property

        Friend ReadOnly Property reload20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("reload20")
            End Get
        End Property

        Friend ReadOnly Property trash_can() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("trash_can")
            End Get
        End Property

        Friend ReadOnly Property viewmag20() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("viewmag20")
            End Get
        End Property

        Friend ReadOnly Property zoom() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("zoom")
            End Get
        End Property

    End Module
End Namespace
