' Declares the controls and caller-settable state of a DevExpress dialog for entering a customer,
' with its controls grouped under a tab pane that has an Account page and a Salary page. Each
' control is held in a Friend WithEvents field, so code in the same assembly can reach it and
' methods can attach to its events with Handles clauses. The constructor runs InitializeComponent
' before anything else, and Dispose releases the components container before handing off to the
' base form. Four public fields with empty or zero defaults carry values a caller may set on the
' instance.
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Account and Salary are TabNavigationPage fields, so the entry controls are presented under
    ''' two tabs of this pane rather than on one surface.
    ''' </summary>
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents Account As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Panel3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Salary As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents joindate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' A WithEvents field starts as Nothing, so any Handles-bound click handler on these buttons
    ''' only fires once an instance has been assigned to the field.
    ''' </summary>
    Friend WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents regularbata As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents basicsalary As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents releavedate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' job1 through job4 are TimeEdit editors holding time-of-day values; they are declared in the
    ''' order 4, 3, 2, 1, but field declaration order has no effect on behaviour.
    ''' </summary>
    Friend WithEvents job4 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents job3 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents job2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents job1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Panel4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Fullnametxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TMarriagedate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TBirthdate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Creditlimittxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' TImage is the only standard Windows Forms PictureBox here, so its picture is read and set
    ''' through the PictureBox Image property rather than a DevExpress editor value.
    ''' </summary>
    Friend WithEvents TImage As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Parenttxt As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Fathernametxt, Districttxt, CityTxt, Address1Txt, Streettxt and Descriptiontxt are typed as
    ''' Tamiltxt instead of TextEdit, so changing a field's type here changes which members other
    ''' code can use on that control.
    ''' </summary>
    Friend WithEvents Fathernametxt As Tamiltxt
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Shortnametxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Banktxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanNotxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents AadharNotxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Emailidtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Registnotxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StateTxt As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Pintxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Districttxt As Tamiltxt
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CityTxt As Tamiltxt
    Friend WithEvents Label7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Address1Txt As Tamiltxt
    Friend WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Streettxt As Tamiltxt
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Phone2txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Phone1txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Descriptiontxt As Tamiltxt
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' These four public fields are plain mutable state with no validation: Groupinfo and Root
    ''' start empty, ID and AccountType start at zero, and a caller may overwrite any of them at any
    ''' time on the instance.
    ''' </summary>
    Public Groupinfo As String = ""
    Public ID As Integer = 0
    Public AccountType As Integer = 0
    Public Root As String = ""

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are assigned before other code
    ''' touches them; anything added to this constructor belongs after that call, or it would meet
    ''' Nothing fields and throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form's Dispose still runs even if disposing the
        ' container throws, so the form's own resources are released either way.
        Try
            ' disposing is False when called from a finalizer, where managed objects such as the
            ' container must not be touched; components can also be Nothing if no component was
            ' ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
