' Holds the form's working state as fields with starting values, builds its designer controls in
' the constructor, and releases the designer's component container when the form is disposed.
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim DT As New DataTable
    Dim PartyID As String = ""
    Dim RowIndex As Integer = 0
    Dim BatchAvail As Boolean = True

    Dim HeaderControls As New Hashtable
    Public PGridSearch As String = ""

    Dim LastField_Focus As Boolean = False
    Dim BatchFocus As Boolean = False

    Public Grid_Search_By As String = ""
    Public TAB_Enter_By As Boolean = True

    Public BENEFIT_SEARCH As Integer = 0
    Public DIRECT_GRID_FOCUS As Integer = 0
    Public AFTER_SALES_HEADER_CLEAR As Integer = 0

    ''' <summary>
    ''' Starts as "STANDARD", so that text is the value in effect until other code assigns this
    ''' field.
    ''' </summary>
    Dim PricelistS As String = "STANDARD"
    Dim HeaderIn As Boolean = False
    Dim DataView As Boolean = False
    Dim CellEditEnded As Integer = 0

    Dim TransactionType As String = ""
    ''' <summary>
    ''' Starts as "NEW" for each new form instance.
    ''' </summary>
    Dim Mode As String = "NEW"
    Dim Action As String = ""
    Dim Roundoff As Integer = 0
    Dim OPENINGSTOCK_INCLRATE_INSTEADOF_PURCHASERATE As Integer = 0

    Dim ViewData As Boolean = False
    Public MSales As Boolean = False

    Dim LoadDT As DataTable = New DataTable
    '------------------------------------
    'for banded grid view when a new row is added the 'Focusedcolumn' is lost so this code stores the oldvalue just before a cellclick event fires 
    Dim OLDCellRIndex As Integer = 0
    Dim OLDCellCIndex As Integer = 0
    '----------------------------------

    Public EditMode As String = ""
    Public EditVNo As String = ""

    ''' <summary>
    ''' InitializeComponent must run first, because designer-created controls do not exist until it
    ''' completes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, and only if the designer
        ' created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are released either way.
        MyBase.Dispose(disposing)
    End Sub

End Class
