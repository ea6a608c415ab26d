''' <summary>
''' Lets the user view and edit metal rates, the hallmark rate, averages and pawn interest and rate
''' settings, each stored as a row of General_Settings that is chosen by its DESCRIPTION and holds
''' up to three values. On load, each text box is filled by one SingleDecimal query, and the main
''' form's gold and silver captions are refreshed from the stored values. OK writes the edited boxes
''' back through Cmd_Execute, one UPDATE per row or column, then sets DialogResult so a modal caller
''' can tell a save from a cancel.
''' </summary>
Public Class frmGOLD_Update
    Public RateType As String = ""
    ''' <summary>
    ''' Val reads the leading numeric characters of each box's text as a Double, with a period as
    ''' the decimal separator, so "72.5g" is stored as 72.5 and a blank box or "abc" is stored as 0.
    ''' Because of this, only numbers are put into the SQL. Each statement touches only the row
    ''' whose DESCRIPTION matches, and an UPDATE never adds a row, so a missing row stays missing.
    ''' </summary>
    Private Sub Ok_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(LGOLD.Text) & "',Value2='" & Val(Gold22.Text) & "' Where DESCRIPTION='Gold'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(LSilver.Text) & "' Where DESCRIPTION='Silver'")
        ' Silver's pure rate goes to Value2 of the same row that the statement above sets in
        ' Value1.
        General_Class.Cmd_Execute("Update General_Settings Set Value2='" & Val(LSilverPure.Text) & "' Where DESCRIPTION='Silver'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(LDiamond.Text) & "' Where DESCRIPTION='Diamond'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(LPlatinum.Text) & "' Where DESCRIPTION='Platinum'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(LBronze.Text) & "' Where DESCRIPTION='Bronze'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(LSILVERVESSELS.Text) & "' Where DESCRIPTION='SilverVessels'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(LGOLDCOIN.Text) & "' Where DESCRIPTION='GoldCoin'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(HMRate.Text) & "' Where DESCRIPTION='HMRate'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(GOLDAVG.Text) & "' Where DESCRIPTION='GOLDAVG'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(SILVERAVG.Text) & "' Where DESCRIPTION='SILVERAVG'")

        ' The PAWN_INTEREST row keeps three values: monthly interest in Value1, loan advance
        ' interest in Value2 and the chit rate in Value3.
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(PAWN_MONTHLY_INTEREST.Text) & "',Value2='" & Val(PAWN_LOAN_ADVANCE_INTEREST.Text) & "',Value3='" & Val(PAWN_LOAN_CHIT_RATE.Text) & "' Where DESCRIPTION='PAWN_INTEREST'")
        General_Class.Cmd_Execute("Update General_Settings Set Value1='" & Val(PAWN_RATE_GOLD.Text) & "',Value2='" & Val(PAWN_RATE_SILVER.Text) & "' Where DESCRIPTION='PAWN_RATE'")
        ' When the form was opened with ShowDialog, setting DialogResult closes it and hands OK
        ' back to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Cancel closes the form without running any UPDATE, so edits made in the boxes are
        ' dropped.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmGOLD_Update_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each box reads the same column that OK writes back, so the two values of one row land in
        ' different boxes. For example, Gold's Value1 goes to LGOLD and its Value2 goes to Gold22.
        LGOLD.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Gold'")
        Gold22.Text = General_Class.SingleDecimal("Select Value2 From General_Settings Where DESCRIPTION='Gold'")
        LSilver.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Silver'")
        LSilverPure.Text = General_Class.SingleDecimal("Select Value2 From General_Settings Where DESCRIPTION='Silver'")
        LDiamond.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Diamond'")
        LPlatinum.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Platinum'")
        LBronze.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Bronze'")
        HMRate.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='HMRate'")
        HMTax.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='HMTax'")
        PAWN_MONTHLY_INTEREST.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='PAWN_INTEREST'")
        PAWN_LOAN_ADVANCE_INTEREST.Text = General_Class.SingleDecimal("Select Value2 From General_Settings Where DESCRIPTION='PAWN_INTEREST'")
        PAWN_LOAN_CHIT_RATE.Text = General_Class.SingleDecimal("Select Value3 From General_Settings Where DESCRIPTION='PAWN_INTEREST'")
        PAWN_RATE_GOLD.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='PAWN_RATE'")
        PAWN_RATE_SILVER.Text = General_Class.SingleDecimal("Select Value2 From General_Settings Where DESCRIPTION='PAWN_RATE'")
        GOLDAVG.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='GOLDAVG'")
        SILVERAVG.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='SILVERAVG'")

        LSILVERVESSELS.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='SilverVessels'")
        LGOLDCOIN.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='GoldCoin'")

        ' These captions show the rates as they stand when the form loads, and this form does not
        ' update them again after OK saves.
        MAINFORM.Goldrate.Caption = General_Class.SingleDecimal("Select Value1 from General_Settings Where Description ='GOLD'")
        MAINFORM.Silverrate.Caption = General_Class.SingleDecimal("Select Value1 from General_Settings Where Description ='SILVER'")
    End Sub
End Class
