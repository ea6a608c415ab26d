' Declares a DevExpress form that collects report filter inputs: a from/to date range and six text
' entries, each shown with a label. Text entries 1 to 5 also each have a panel and a button. The
' form also holds fields for the report's query text, dates, sort and filter strings, a result
' DataTable and a Hashtable. Dispose releases the designer's component container before base
' disposal, and the constructor builds the controls through InitializeComponent.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Runtime.InteropServices
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MASTER_REPORT2
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal; during finalization disposing is
        ' False and it is skipped. It can also be Nothing if no component was ever added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not the container existed, so the form's own resources are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike entries 1 to 5, entry 6 has only a text edit and a label, with no panel or button.
    ''' </summary>
    Friend WithEvents Ttextname6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltextname6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ptextname5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_textname5 As System.Windows.Forms.Button
    Friend WithEvents Ttextname5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltextname5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ptextname4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_textname4 As System.Windows.Forms.Button
    Friend WithEvents Ttextname4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltextname4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ptextname3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_textname3 As System.Windows.Forms.Button
    Friend WithEvents Ttextname3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltextname3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ptextname2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_textname2 As System.Windows.Forms.Button
    Friend WithEvents Ttextname2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltextname2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ptextname1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BTN_textname1 As System.Windows.Forms.Button
    Friend WithEvents Ttextname1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ltextname1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each date picker sits in its own panel with a label, in the same layout as the text entries.
    ''' </summary>
    Friend WithEvents Ptodate As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Ttodate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ltodate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Pfromdate As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tfromdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lfromdate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OK_BUTTON As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SetSubGroupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LValuestatus As DevExpress.XtraBars.BarListItem

    Dim OnlineCompanyID As Integer = 0
    Private U_Entry As Decimal = 0
    Private L_Entry As Decimal = 0
    Dim C_Row As Integer = 0
    Dim fromDate As String = ""
    Dim Todate As String = ""
    Dim ProcessType As String = ""
    ''' <summary>
    ''' This table is created with the form, so it is never Nothing before first use.
    ''' </summary>
    Dim Dt As New DataTable
    Dim TaxString As String = ""
    Public SubTitle As String = ""
    Dim ConFormat As String = ""
    Dim Num_TOT As String = ""
    Dim ValueColumns As String = ""
    ''' <summary>
    ''' Nine textname strings are declared, while the form declares only six text entries.
    ''' </summary>
    Dim textname1 As String = ""
    Dim textname2 As String = ""
    Dim textname3 As String = ""
    Dim textname4 As String = ""
    Dim textname5 As String = ""
    Dim textname6 As String = ""
    Dim textname7 As String = ""
    Dim textname8 As String = ""
    Dim textname9 As String = ""
    Dim fromdateV As String = ""
    Dim todateV As String = ""
    Dim Report_Name As String = ""
    Dim RefQuery As String = ""
    Dim RefDTT As DataTable
    Dim Query As String = ""
    Dim Num As String = ""
    Dim NumTot As String = ""
    Dim G_Sort As String = ""
    Dim G_Filter As String = ""
    Public Invoicevalue As String = ""
    Public GST_Condition As String = ""
    ''' <summary>
    ''' A non-generic Hashtable stores keys and values as Object, so values read from it must be
    ''' cast.
    ''' </summary>
    Dim List As New Hashtable
    ''' <summary>
    ''' reportid starts as Nothing, and the three Boolean flags below start as False until a caller
    ''' sets them.
    ''' </summary>
    Public reportid As String
    Public pfdate As Boolean
    Public ptdate As Boolean
    Public ptext1 As Boolean
    Public Dia_String As String = ""
    Dim Category As String = ""
    Dim ProductGroup As String = ""
    Dim Product As String = ""
    Dim groups As String = ""
    ''' <summary>
    ''' Both constants are Public Const, so they can be read through the class name without an
    ''' instance.
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so nothing may
    ''' use them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
