''' <summary>
''' Computes a monthly debt-to-income ratio from ten numeric text boxes, then shows total income,
''' total debt, the rounded percentage and a colour-coded advice message. Each input box's
''' TextChanged handler calls cal, so every edit recomputes everything from the controls' current
''' text, and no other state is kept. A single KeyPress handler shared by all ten boxes filters what
''' can be typed into them.
''' </summary>
Public Class Form1
    Private Sub cal()
        Dim incomew, incomeb, incomec, incomeo, totalincome, creditcard As Double
        Dim studentloan, autoloan, mortgage, childsupport, otherdebt, totaldebt As Double
        Dim ratio As Double

        ' Val reads the leading numeric part of the text and returns 0 for empty or non-numeric
        ' text, so blank boxes count as zero.
        incomew = Val(txtWages.Text)
        incomeb = Val(txtBonus.Text)
        incomec = Val(txtChild.Text)
        incomeo = Val(txtOther.Text)
        totalincome = incomew + incomeb + incomec + incomeo

        creditcard = Val(txtCredit.Text)
        studentloan = Val(txtStudent.Text)
        autoloan = Val(txtAuto.Text)
        mortgage = Val(txtMort.Text)
        childsupport = Val(txtChild_sup.Text)
        otherdebt = Val(txtOther_debt.Text)

        totaldebt = creditcard + studentloan + autoloan + mortgage + childsupport + otherdebt

        ' With zero income, ratio keeps its default of 0, so the form shows 0% and the green
        ' message whatever the debts are.
        If totalincome <> 0 Then
            ' Math.Round rounds to the nearest whole percent, and exact halves go to
            ' the even number: 1000 / 2800 = 35.71 gives 36, and 36.5 gives 36.
            ratio = Math.Round((totaldebt / totalincome) * 100)
        End If

        ' The Double is concatenated in its default string form, so 2800 shows as "$2800/month"
        ' and 1234.5 as "$1234.5/month".
        txtTotalIn.Text = "$" & totalincome & "/month"
        txtTotalDeb.Text = "$" & totaldebt & "/month"
        txtRatio.Text = ratio & "%"

        ' The checks run top-down on the rounded whole percentage: 50 and up is red, 43 to 49
        ' orange, 37 to 42 yellow, and 36 or less green.
        If ratio >= 50 Then
            LabelX14.Text = "50% or more is a dangerous ratio. You should aggressively pay off your debts. Don't hesitate to seek professional help."
            LabelX14.ForeColor = Color.Red
        ElseIf ratio >= 43 Then
            LabelX14.Text = "43%-49% is a ratio that indicates likely financial trouble. Start paying your debts now to prevent debt overload."
            LabelX14.ForeColor = Color.Orange
        ElseIf ratio > 36 Then
            LabelX14.Text = "37%-42% isn't bad. If your ratio falls in this range, you should start reducing your debts to avoid overload."
            LabelX14.ForeColor = Color.Yellow
        Else
            LabelX14.Text = "36% or less is the healthiest debt load for the majority of people. Avoid incurring more debt to maintain a good ratio."
            LabelX14.ForeColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' A new input box needs its own TextChanged handler like these, and must be added to the
    ''' KeyPress Handles list.
    ''' </summary>
    Private Sub txtWages_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWages.TextChanged
        Call cal()
    End Sub

    Private Sub txtBonus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBonus.TextChanged
        Call cal()
    End Sub

    Private Sub txtChild_sup_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChild_sup.TextChanged
        Call cal()
    End Sub

    Private Sub txtMort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMort.TextChanged
        Call cal()
    End Sub

    Private Sub txtAuto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAuto.TextChanged
        Call cal()
    End Sub

    Private Sub txtStudent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStudent.TextChanged
        Call cal()
    End Sub

    Private Sub txtCredit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCredit.TextChanged
        Call cal()
    End Sub

    Private Sub txtOther_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOther.TextChanged
        Call cal()
    End Sub

    Private Sub txtChild_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChild.TextChanged
        Call cal()
    End Sub

    Private Sub txtOther_debt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOther_debt.TextChanged
        Call cal()
    End Sub

    Private Sub txtWages_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWages.KeyPress, txtAuto.KeyPress, txtBonus.KeyPress, txtChild.KeyPress, txtChild_sup.KeyPress, txtCredit.KeyPress, txtMort.KeyPress, txtOther.KeyPress, txtOther_debt.KeyPress, txtStudent.KeyPress
        ' Digits, "." and Backspace pass; any other typed character is dropped. More than one "."
        ' can be typed, and Val then stops at the second point, so "1.2.3" reads as 1.2.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> "." And e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) Then
            If e.KeyChar = "." Then
                e.Handled = True
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus goes to LabelX1 on load, so no input box holds the caret when the form opens.
        LabelX1.Focus()
    End Sub
End Class
