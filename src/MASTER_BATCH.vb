' Declares part of a DevExpress XtraForm that frees its designer component container on disposal,
' holds a set of flags and strings with default values, and builds its controls in the
' constructor. Public fields can be read and written from outside the form; private ones only from
' within the class.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs even if releasing the
        ' components throws.
        Try
            ' Components are released only on an explicit Dispose call, not from the finalizer,
            ' and only if the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BManufacturer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Location As System.Windows.Forms.DataGridViewTextBoxColumn

    Public GridFrom As String = ""
    Dim STRURL As String = ""
    Dim QUERY As String = ""
    Dim QRY As String = ""
    Dim GridSearch As Boolean = False
    Public Table_Name As String = ""
    Dim ExpiryProduct As Boolean = False
    ''' <summary>
    ''' An integer literal is assigned to a String field, so CompanyID and UserID start as the text
    ''' "0".
    ''' </summary>
    Public CompanyID As String = 0
    Public UserID As String = 0
    Public VNo As String = ""
    Public BatchIdinfo As String = ""
    Public RawMaterial As Boolean = False
    Public Cancel_Stop_Enter As Boolean = False
    Public Callbatchfrom As String = ""
    Public Panel_Search_V As Boolean = True
    Public BTN_info As String = ""
    Dim ACCOUNTNO As String = ""
    Public DUPLICATEBATCH As Boolean = False
    Public BARCODESTRING As String = ""
    Public Zerostock As Boolean = False
    Dim Firstload As Integer = 0
    Public Autobatch_Assign As Boolean = False
    Dim ModeChange As Boolean = False
    Dim S_txt_count As Integer = 0
    Dim be As Integer = 0
    Public double_batch_from_sales As Boolean = False
    Dim FirstOpenCheck As Integer = 0
    Dim ALTERNATE_BARCODE As String = ""
    Public GridName As String = ""
    Public FirstStop As Boolean = False
    ''' <summary>
    ''' OldProduct has no initializer, so it is Nothing until assigned, unlike the other strings,
    ''' which start empty.
    ''' </summary>
    Dim OldProduct As String
    Public Changeproduct As Boolean = False
    Dim V As Integer = 9999

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
End Class
