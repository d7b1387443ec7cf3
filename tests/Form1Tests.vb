Imports Debt_to_Income

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts from a fresh
    ''' Form1 whose boxes hold only what that test types.
    ''' </summary>
    Private ReadOnly form As New Form1

    Private Function Box(ByVal name As String) As Control
        ' Find searches nested child controls too, so boxes inside panels are reached; indexing 0
        ' throws when no control has the name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Type(ByVal ParamArray entries() As String)
        ' Entries alternate box name and text, so the loop steps by two; an odd count makes the
        ' last name read past the array and throw.
        For i = 0 To entries.Length - 1 Step 2
            Box(entries(i)).Text = entries(i + 1)
        Next
    End Sub

    Private Function Advice() As Control
        Return Box("LabelX14")
    End Function

    <Fact>
    Public Sub StartOpensForm1()
        Dim opened As Form = Nothing
        ' Idle is raised once the entry point's message loop is running; closing the first open
        ' form then ends that loop, so Invoke returns.
        Dim closeIt As EventHandler = Sub()
                                          opened = Application.OpenForms(0)
                                          opened.Close()
                                      End Sub
        AddHandler Application.Idle, closeIt
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        RemoveHandler Application.Idle, closeIt
        Assert.IsType(Of Form1)(opened)
        Assert.Equal("Calculate Your Debt-to-Income Ratio", opened.Text)
    End Sub

    <Fact>
    Public Sub IncomeBoxesAddUpIntoTotalIncome()
        Type("txtWages", "1000", "txtBonus", "200", "txtChild", "30", "txtOther", "4")
        Assert.Equal("$1234/month", Box("txtTotalIn").Text)
    End Sub

    <Fact>
    Public Sub DebtBoxesAddUpIntoTotalDebtPayments()
        ' Each box fills its own digit place, 100000+20000+3000+400+50+6 = 123456, so a box left
        ' out of the sum would show as a wrong digit.
        Type("txtCredit", "100000", "txtStudent", "20000", "txtAuto", "3000", "txtMort", "400", "txtChild_sup", "50", "txtOther_debt", "6")
        Assert.Equal("$123456/month", Box("txtTotalDeb").Text)
    End Sub

    <Fact>
    Public Sub RatioShowsAsPercentWithAdvice()
        Type("txtWages", "2000", "txtMort", "1000")
        Assert.Equal("50%", Box("txtRatio").Text)
        Assert.StartsWith("50% or more", Advice().Text)
        Assert.Equal(Color.Red, Advice().ForeColor)
        ' A tiny income still being typed gives a ratio past the Integer range.
        Type("txtWages", "0.00001")
        ' 1000 / 0.00001 is 100000000, times 100 gives 10000000000 percent, about five times the
        ' Integer maximum of 2147483647.
        Assert.Equal("10000000000%", Box("txtRatio").Text)
    End Sub

    <Theory>
    <InlineData("a"c, True)>
    <InlineData("7"c, False)>
    <InlineData("."c, False)>
    <InlineData(ChrW(8), False)>
    Public Sub InputBoxesLetOnlyDigitsPointAndBackspaceThrough(ByVal key As Char, ByVal swallowed As Boolean)
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so reflection raises it on the box to run any KeyPress handler
        ' attached to it; Handled left true means the key was swallowed.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box("txtOther_debt"), {e})
        Assert.Equal(swallowed, e.Handled)
    End Sub

    ' 50 and red are covered by RatioShowsAsPercentWithAdvice.
    <Theory>
    <InlineData("36", "36% or less", "Green")>
    <InlineData("37", "37%-42%", "Yellow")>
    <InlineData("43", "43%-49%", "Orange")>
    Public Sub BandEdges(ByVal debt As String, ByVal advicePrefix As String, ByVal colour As String)
        ' With income fixed at 100 the debt equals the ratio, so 36, 37 and 43 each sit on an edge
        ' of one advice band.
        Type("txtOther", "100", "txtCredit", debt)
        Assert.Equal(debt & "%", Box("txtRatio").Text)
        Assert.StartsWith(advicePrefix, Advice().Text)
        Assert.Equal(Color.FromName(colour), Advice().ForeColor)
    End Sub

    <Theory>
    <InlineData("2800", "1000", "36%")>
    <InlineData("8", "1", "12%")>
    Public Sub RatioRoundsToNearestWithHalvesToEven(ByVal income As String, ByVal debt As String, ByVal shown As String)
        ' 1000/2800 is 35.71%, which rounds up to 36; 1/8 is exactly 12.5%, and rounding half to
        ' even gives 12 rather than 13.
        Type("txtBonus", income, "txtAuto", debt)
        Assert.Equal(shown, Box("txtRatio").Text)
    End Sub

    <Fact>
    Public Sub NoIncomeLeavesRatioAtZeroWithGreenAdvice()
        ' Debt with no income would divide by zero; the form must show 0% and green advice here
        ' rather than fail.
        Type("txtStudent", "500")
        Assert.Equal("0%", Box("txtRatio").Text)
        Assert.Equal(Color.Green, Advice().ForeColor)
    End Sub

    <Fact>
    Public Sub EmptyBoxCountsAsZeroAndOnlyLeadingNumberIsRead()
        Type("txtChild", "12.5.3", "txtChild_sup", "")
        Assert.Equal("$12.5/month", Box("txtTotalIn").Text)
        Assert.Equal("$0/month", Box("txtTotalDeb").Text)
    End Sub
End Class
