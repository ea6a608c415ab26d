' Handles the main form's ribbon items for the home view, logon, connection settings and an
' automatic backup. Each handler first collapses the ribbon through RibbonMinMize. Logon runs the
' Logon dialog, then the General_Class licence checks, and ends in LOGINDETAILS. AUTOBACK prefills
' a locked backup dialog from the server and database captions.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils
Imports DevExpress.XtraCharts.Printing
Imports System.Data.SqlClient

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub iHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles HP_HOME.ItemClick

        ' A hidden panel is shown with a fresh home form, while a visible one is simply hidden.
        If MainPanel.Visible = False Then
            MainPanel.Visible = True

            RibbonMinMize()
            ' The loop runs backwards because disposing a hosted control removes it from Controls,
            ' which would shift the indexes of a forward loop.
            For i As Integer = MainPanel.Controls.Count - 1 To 0 Step -1
                If TypeOf MainPanel.Controls(i) Is frmHome Then MainPanel.Controls(i).Dispose()
            Next
            ' TopLevel must be False before a form can be added to the panel as a child control.
            Dim connObj As New frmHome() With {.TopLevel = False}
            MainPanel.Controls.Add(connObj)
            connObj.Show()


        Else
            MainPanel.Visible = False

        End If


    End Sub
    Public Sub RibbonMinMize()
        ribbonControl.Minimized = True

    End Sub
    Private Sub Menu_Login_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Menu_Login.ItemClick
        RibbonMinMize()
        LOGIN_MENU_CLICK(sender, e)

    End Sub

    Private Sub Menu_Connection_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Menu_Connection.ItemClick
        RibbonMinMize()
        Using f As New Connection


            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

            End If
        End Using


    End Sub
    Sub LOGIN_MENU_CLICK(sender As Object, e As EventArgs)


        Using login As Logon = New Logon()
            Dim strDBConName As String
            strDBConName = "Servername"

            If login.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Licence = "Trial"
                ' The licence prompts run only when CheckSecurity returns False.
                If General_Class.CheckSecurity = False Then

                    ' When Find_TrialExpired returns False, cancelling the LICENSE dialog leaves
                    ' the sub with Licence still "Trial" and LOGINDETAILS not called.
                    If General_Class.Find_TrialExpired() = False Then
                        Dim F As New LICENSE
                        F.LabelName.Text = "Trial Version Expired,Please Activate"
                        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
                            MsgBox("Enjoy Enterprise Version")
                        Else
                            Exit Sub
                        End If

                    Else
                        If MsgBox("Will You Continue Trial Version?", MsgBoxStyle.YesNo) = vbNo Then
                            Dim F As New LICENSE
                            F.LabelName.Text = "Trial Version Expired,Please Activate"
                            If F.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MsgBox("Enjoy Enterprise Version")
                            Else
                                Exit Sub
                            End If

                        End If
                    End If


                End If
                ' Every path that reaches this line overwrites the "Trial" value set above.
                Licence = "Enterprice"
                LOGINDETAILS()
            Else
                Exit Sub
            End If


        End Using


    End Sub
    Sub AUTOBACK()
        ' A caption of "PC1\SQLEXPRESS" gives "PC1" in serverParts(0), and a caption with no
        ' backslash gives the whole caption.
        Dim serverParts As String() = SERVERNAME.Caption.Split("\"c)
        Dim servername1 As String = My.Computer.Name
        ' The backup dialog opens only when that host part equals this computer's name.
        If Not servername1 = serverParts(0) Then

        Else
            Using Back As New BACKUP_DB
                Back.SERVER_NAME.Text = SERVERNAME.Caption
                Back.ProcessMode = "Save"
                Back.Text = "BACKUP"
                Back.AUTOBACK = True
                Back.COMPANY_NAME.Text = Databasename.Caption
                Back.COMPANY_NAME.Enabled = False
                Back.SERVER_NAME.Enabled = False

                Back.FILELOCATION2.Enabled = False

                If Back.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Exit Sub

                End If
            End Using
        End If
    End Sub



End Class
