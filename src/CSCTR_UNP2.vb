<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each DataColumn field is Friend, so other code in the same assembly can reach it, and
    ''' WithEvents, so a handler can bind to its events with a Handles clause. Assigning a new
    ''' instance to the field moves those Handles bindings to the new object. Until a value is
    ''' assigned the field is Nothing, and touching a member on it throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents DataColumn115 As System.Data.DataColumn
    Friend WithEvents DataColumn116 As System.Data.DataColumn
    Friend WithEvents DataColumn117 As System.Data.DataColumn
    Friend WithEvents DataColumn118 As System.Data.DataColumn
    Friend WithEvents DataColumn119 As System.Data.DataColumn
    Friend WithEvents DataColumn120 As System.Data.DataColumn
    Friend WithEvents DataColumn121 As System.Data.DataColumn
    Friend WithEvents DataColumn122 As System.Data.DataColumn
    Friend WithEvents DataColumn123 As System.Data.DataColumn
    Friend WithEvents DataColumn124 As System.Data.DataColumn
    Friend WithEvents DataColumn125 As System.Data.DataColumn
    Friend WithEvents DataColumn126 As System.Data.DataColumn
    Friend WithEvents DataColumn127 As System.Data.DataColumn
    Friend WithEvents DataColumn128 As System.Data.DataColumn
    Friend WithEvents DataColumn129 As System.Data.DataColumn
    Friend WithEvents DataColumn130 As System.Data.DataColumn
    Friend WithEvents DataColumn131 As System.Data.DataColumn
    Friend WithEvents DataColumn132 As System.Data.DataColumn
    Friend WithEvents DataColumn133 As System.Data.DataColumn
    ''' <summary>
    ''' A DataTable's columns define which values each of its rows can hold. A DataColumn can belong
    ''' to only one table at a time, so adding an instance that already sits in another table throws
    ''' an ArgumentException instead of sharing it.
    ''' </summary>
    Friend WithEvents DataTable5 As System.Data.DataTable
    ''' <summary>
    ''' Column names must be unique within one table, so adding a column whose name matches an
    ''' existing one throws a DuplicateNameException.
    ''' </summary>
    Friend WithEvents DataColumn134 As System.Data.DataColumn
    Friend WithEvents DataColumn135 As System.Data.DataColumn
    Friend WithEvents DataColumn136 As System.Data.DataColumn
    Friend WithEvents DataColumn137 As System.Data.DataColumn
    Friend WithEvents DataColumn138 As System.Data.DataColumn
    Friend WithEvents DataColumn139 As System.Data.DataColumn
    Friend WithEvents DataColumn140 As System.Data.DataColumn
    Friend WithEvents DataColumn141 As System.Data.DataColumn
    Friend WithEvents DataColumn142 As System.Data.DataColumn
    Friend WithEvents DataColumn143 As System.Data.DataColumn
    Friend WithEvents DataColumn144 As System.Data.DataColumn
    Friend WithEvents DataColumn145 As System.Data.DataColumn
    Friend WithEvents DataColumn146 As System.Data.DataColumn
    Friend WithEvents DataColumn147 As System.Data.DataColumn
    Friend WithEvents DataColumn148 As System.Data.DataColumn
    Friend WithEvents DataColumn149 As System.Data.DataColumn
    Friend WithEvents DataColumn150 As System.Data.DataColumn
    Friend WithEvents DataColumn151 As System.Data.DataColumn
    Friend WithEvents DataColumn152 As System.Data.DataColumn
    Friend WithEvents DataColumn153 As System.Data.DataColumn
    Friend WithEvents DataColumn154 As System.Data.DataColumn
    Friend WithEvents DataColumn155 As System.Data.DataColumn
    Friend WithEvents DataColumn156 As System.Data.DataColumn
    Friend WithEvents DataColumn157 As System.Data.DataColumn
    Friend WithEvents DataColumn158 As System.Data.DataColumn
    Friend WithEvents DataColumn159 As System.Data.DataColumn
    Friend WithEvents DataColumn160 As System.Data.DataColumn
    Friend WithEvents DataColumn161 As System.Data.DataColumn
    Friend WithEvents DataColumn162 As System.Data.DataColumn
    Friend WithEvents DataColumn163 As System.Data.DataColumn
    Friend WithEvents DataColumn164 As System.Data.DataColumn
    Friend WithEvents DataColumn165 As System.Data.DataColumn
    Friend WithEvents DataColumn166 As System.Data.DataColumn
    Friend WithEvents DataColumn167 As System.Data.DataColumn
    Friend WithEvents DataColumn168 As System.Data.DataColumn
    Friend WithEvents DataColumn169 As System.Data.DataColumn
    Friend WithEvents DataColumn170 As System.Data.DataColumn
    Friend WithEvents DataColumn171 As System.Data.DataColumn
    Friend WithEvents DataColumn172 As System.Data.DataColumn
    Friend WithEvents DataColumn173 As System.Data.DataColumn
    Friend WithEvents DataColumn174 As System.Data.DataColumn
    Friend WithEvents DataColumn175 As System.Data.DataColumn
    Friend WithEvents DataColumn176 As System.Data.DataColumn
    Friend WithEvents DataColumn177 As System.Data.DataColumn
    Friend WithEvents DataColumn178 As System.Data.DataColumn
    Friend WithEvents DataColumn179 As System.Data.DataColumn
    Friend WithEvents DataColumn180 As System.Data.DataColumn
    Friend WithEvents DataColumn181 As System.Data.DataColumn
    Friend WithEvents DataColumn182 As System.Data.DataColumn
    Friend WithEvents DataColumn183 As System.Data.DataColumn
    Friend WithEvents DataColumn184 As System.Data.DataColumn
    Friend WithEvents DataColumn185 As System.Data.DataColumn
    Friend WithEvents DataColumn186 As System.Data.DataColumn
    Friend WithEvents DataColumn187 As System.Data.DataColumn
    Friend WithEvents DataColumn188 As System.Data.DataColumn
    Friend WithEvents DataColumn189 As System.Data.DataColumn
    Friend WithEvents DataColumn190 As System.Data.DataColumn
    Friend WithEvents DataColumn191 As System.Data.DataColumn
    Friend WithEvents DataColumn192 As System.Data.DataColumn
    Friend WithEvents DataColumn193 As System.Data.DataColumn
    Friend WithEvents DataColumn194 As System.Data.DataColumn
    Friend WithEvents DataColumn195 As System.Data.DataColumn
    Friend WithEvents DataColumn196 As System.Data.DataColumn
    Friend WithEvents DataColumn197 As System.Data.DataColumn
    Friend WithEvents DataColumn198 As System.Data.DataColumn
    Friend WithEvents DataColumn199 As System.Data.DataColumn
    Friend WithEvents DataColumn200 As System.Data.DataColumn
    Friend WithEvents DataColumn201 As System.Data.DataColumn
    Friend WithEvents DataColumn202 As System.Data.DataColumn
    Friend WithEvents DataColumn203 As System.Data.DataColumn
    Friend WithEvents DataColumn204 As System.Data.DataColumn
    Friend WithEvents DataColumn205 As System.Data.DataColumn
    Friend WithEvents DataColumn206 As System.Data.DataColumn
    Friend WithEvents DataColumn207 As System.Data.DataColumn
    Friend WithEvents DataColumn208 As System.Data.DataColumn
    Friend WithEvents DataColumn209 As System.Data.DataColumn
    Friend WithEvents DataColumn210 As System.Data.DataColumn
    Friend WithEvents DataColumn211 As System.Data.DataColumn
    Friend WithEvents DataColumn212 As System.Data.DataColumn
    Friend WithEvents DataColumn213 As System.Data.DataColumn
    Friend WithEvents DataColumn214 As System.Data.DataColumn
    Friend WithEvents DataColumn215 As System.Data.DataColumn
    Friend WithEvents DataColumn216 As System.Data.DataColumn
    Friend WithEvents DataColumn217 As System.Data.DataColumn
    Friend WithEvents DataColumn218 As System.Data.DataColumn
    Friend WithEvents DataColumn219 As System.Data.DataColumn
    Friend WithEvents DataColumn220 As System.Data.DataColumn
    Friend WithEvents DataColumn221 As System.Data.DataColumn
    Friend WithEvents DataColumn222 As System.Data.DataColumn
    Friend WithEvents DataColumn223 As System.Data.DataColumn
    Friend WithEvents DataColumn224 As System.Data.DataColumn
    Friend WithEvents DataColumn225 As System.Data.DataColumn
    Friend WithEvents DataColumn226 As System.Data.DataColumn
    Friend WithEvents DataColumn227 As System.Data.DataColumn
    Friend WithEvents DataColumn228 As System.Data.DataColumn
    Friend WithEvents DataColumn229 As System.Data.DataColumn
    Friend WithEvents DataColumn230 As System.Data.DataColumn
    Friend WithEvents DataColumn231 As System.Data.DataColumn
    Friend WithEvents DataColumn232 As System.Data.DataColumn
    Friend WithEvents DataColumn233 As System.Data.DataColumn
    Friend WithEvents DataColumn234 As System.Data.DataColumn
    Friend WithEvents DataColumn235 As System.Data.DataColumn
    Friend WithEvents DataColumn236 As System.Data.DataColumn
    ''' <summary>
    ''' A GridControl shows its data through a view, here the banded view declared next. Grid
    ''' columns find their cell values by FieldName, so a column whose FieldName matches no field of
    ''' the bound source shows no bound values rather than raising an error.
    ''' </summary>
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' In a BandedGridView a column shows only when it sits in a band. A column that is left out of
    ''' every band stays hidden, even with Visible set.
    ''' </summary>
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    ''' <summary>
    ''' Bands form the header rows above the columns. A band can hold child bands as well as
    ''' columns, and moving a band carries every column it holds along with it.
    ''' </summary>
    Friend WithEvents GridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    ''' <summary>
    ''' Each BandedGridColumn sits in at most one band at a time, so assigning it to another band
    ''' takes it out of the first.
    ''' </summary>
    Friend WithEvents colITEM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSUB_COIL_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colLIMIT_WIDTH_MIN As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLIMIT_WIDTH_MAX As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colW1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colT1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colB1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colC1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colW2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colT2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colB2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colC2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colL As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' The name of a column field does not say which data it shows. That is fixed by each column's
    ''' FieldName, not by the identifier of the field that holds the column.
    ''' </summary>
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' The band fields are declared out of numeric order. Their order on screen comes from their
    ''' position in the view's band collection, not from the order or the numbers of these
    ''' declarations.
    ''' </summary>
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colFLATNESS_C As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colSP_COIL As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colACTUAL_CUT_DATE1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' A RepositoryItemTextEdit holds editor settings, such as masks and display formats, that a
    ''' column uses through its ColumnEdit. One item can serve many columns, so changing RepF2 or
    ''' RepF3 changes every column that points at it.
    ''' </summary>
    Friend WithEvents RepF2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepF3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' An XtraTabPage shows its controls only while it is the selected page of its tab control.
    ''' </summary>
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Because this field is WithEvents, a Sub declared with Handles BtnViewInspectionSheet.Click
    ''' runs on each click. Setting Enabled to False stops Click from being raised.
    ''' </summary>
    Friend WithEvents BtnViewInspectionSheet As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Being typed as ReportViewerMini, this field can hold an instance of that class or of any
    ''' class derived from it.
    ''' </summary>
    Friend WithEvents ReportViewerMini2 As ReportViewerMini
    ''' <summary>
    ''' Two tooltip providers sit on this form. ToolTip extends standard Windows Forms controls
    ''' through its per-control text, while ToolTipController drives the hints of DevExpress
    ''' controls.
    ''' </summary>
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A Windows Forms Label takes no focus itself. When its caption has an ampersand mnemonic,
    ''' pressing that key passes focus to the next control in tab order, so TabIndex decides which
    ''' editor the mnemonic reaches.
    ''' </summary>
    Friend WithEvents Label96 As System.Windows.Forms.Label
    ''' <summary>
    ''' For a ComboBoxEdit the choices live in Properties.Items. With the default text style a user
    ''' can type a value that is not in that list, so Text or EditValue may hold a string outside
    ''' Items, and SelectedIndex then reads -1.
    ''' </summary>
    Friend WithEvents cboSlitCable As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboSlitSample As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents cboSlitSpacer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboSlitPacking As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents cboSlitUnderPallet As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboSlitEye As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents cboSlitPackType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboSlitPalletType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents cboSlitSpool As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboSlitBurr As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents CboCutL As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CboCutLSheet As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' DataColumn237 to DataColumn240 are declared after the grid fields. The order of declaration
    ''' has no effect on column order in a table, which follows the order in which columns are added
    ''' to its Columns collection.
    ''' </summary>
    Friend WithEvents DataColumn237 As System.Data.DataColumn
    Friend WithEvents DataColumn238 As System.Data.DataColumn
    ''' <summary>
    ''' The suffix 1 or _C in these column identifiers does not tie colF1 or colF_C to colF. Each
    ''' column has its own FieldName, band and visibility.
    ''' </summary>
    Friend WithEvents colF As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colF1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DataColumn239 As System.Data.DataColumn
    Friend WithEvents DataColumn240 As System.Data.DataColumn
    Friend WithEvents colF_C As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colF_C1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

    ''' <summary>
    ''' Fields declared with Dim at class level are Private and start as Nothing. They are not
    ''' WithEvents, so handlers on them have to be attached with AddHandler and detached with
    ''' RemoveHandler.
    ''' </summary>
    Dim gridLookup As DevExpress.XtraEditors.GridLookUpEdit
    ''' <summary>
    ''' A DataNavigator's buttons move the current position within the data source it is bound to.
    ''' Controls bound to the same source through the same binding context follow that position.
    ''' With no DataSource set, its buttons have nothing to move.
    ''' </summary>
    Dim dataNav As DevExpress.XtraEditors.DataNavigator
    ''' <summary>
    ''' A DataView reads its table live. Changing RowFilter or Sort on it changes, at once, what
    ''' every control bound to it shows.
    ''' </summary>
    Dim dvMain As DataView
    ''' <summary>
    ''' Even when built over the same table as dvMain, a second DataView keeps its own RowFilter and
    ''' Sort, so filtering the drop-down list this way leaves dvMain and the controls bound to it
    ''' unchanged. For example, if the table has 10 rows and 3 match this view's RowFilter,
    ''' dvDropDown.Count is 3 while dvMain.Count can still be 10. Reading RowFilter through this
    ''' field before a DataView is assigned throws a NullReferenceException.
    ''' </summary>
    Dim dvDropDown As DataView
    ''' <summary>
    ''' This starts as False, so code that reads it before it is assigned takes the False path.
    ''' </summary>
    Dim IsInspectionCustomer As Boolean

End Class
