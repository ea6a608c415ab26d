' Declares the form's state fields with their starting values, its constructor and its disposal
' override. The fields are plain per-instance state: strings start empty or at fixed defaults,
' counters at zero, flags set, and the tables and hashtable start empty. Creating the form runs
' InitializeComponent, and disposing it releases the components container before the base form
' cleans up.
Imports System
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraCharts
Imports DevExpress.PivotGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports
Imports DevExpress.Utils
Imports System.Printing
Imports System.Collections.Generic
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode
Imports System.Runtime.InteropServices.Marshal
Partial Public Class Master_Purchase_Jwellary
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


    Private PricelistS As String = "STANDARD"
    Private VNoId As Integer = 0
    Dim HeaderIn As Boolean = False
    Dim DataView As Boolean = False


    Dim CellEditEnded As Integer = 0
    Dim TransactionType As String = ""

    ''' <summary>
    ''' Mode starts as "NEW", so a freshly constructed form is in that mode until it is changed.
    ''' </summary>
    Dim Mode As String = "NEW"
    Dim Action As String = ""
    Private Roundoff As Integer = 0
    Private OPENINGSTOCK_INCLRATE_INSTEADOF_PURCHASERATE As Integer = 0
    Private ViewData As Boolean = False

    Public MSales As Boolean = False

    Dim LoadDT As New DataTable

    Dim OLDCellRIndex As Int32 = 0
    Dim OLDCellCIndex As Int32 = 0

    Public EditMode As String = ""
    Public EditVNo As String = ""

    ''' <summary>
    ''' The constructor does nothing beyond InitializeComponent, so any other setup has to happen
    ''' later.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is false when called from a finalizer, so the components container is released
        ' only on explicit disposal, and only if it was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released.
        MyBase.Dispose(disposing)
    End Sub
End Class
