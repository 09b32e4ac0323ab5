''' <summary>
''' Drives the GradeCalc form through its controls and checks the resulting text fields and message
''' boxes. CloseOpened uses a timer to close any form opened during an action, so blocking dialogs
''' and the application loop hand control back. Calculate builds on it to enter marks and capture
''' the message. The tests cover startup, a normal calculation, out-of-reach desired marks,
''' non-numeric input and the About menu.
''' </summary>
Public Class GradeCalcTests

    'Runs action while a timer closes each form that it opens; returns the last one closed.
    Private Function CloseOpened(ByVal action As Action) As Form
        ' Forms already open are recorded so the timer closes only forms that the action opens.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim closed As Form = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each opened In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                       closed = opened
                                       opened.Close()
                                   Next
                               End Sub
        timer.Start()
        ' The action blocks while a modal box or message loop runs, and the Tick handler still
        ' fires inside that loop every 200 ms.
        action()
        ' Disposing stops further ticks once the action has returned.
        timer.Dispose()
        Return closed
    End Function

    'Types the three marks into a shown GradeCalc, presses Calculate and keeps the message box's
    'message, which Mono's message box holds in msgbox_text.
    Private Function Calculate(ByVal current As String, ByVal weight As String, ByVal desired As String, ByRef message As String) As GradeCalc
        Dim form As New GradeCalc()
        form.Show()
        form.txt_currentG.Text = current
        form.txt_currentW.Text = weight
        form.txt_finalD.Text = desired
        Dim box = CloseOpened(Sub() form.btn_calc.PerformClick())
        ' When nothing opened, message keeps the caller's value, which is why callers pass Nothing
        ' and expect Null.
        If box IsNot Nothing Then message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
        form.Close()
        Return form
    End Function

    <Fact>
    Public Sub StartOpensGradeCalc()
        ' Main runs until the timer closes the startup form, which CloseOpened returns.
        Dim main = CloseOpened(Sub() Grade_Calculator.My.MyApplication.Main(New String() {}))
        Assert.IsType(Of GradeCalc)(main)
        Assert.Equal("Grade Calculator", main.Text)
    End Sub

    <Fact>
    Public Sub CalculateFillsFinalWeightGuaranteedAndRequiredMarks()
        Dim message As String = Nothing
        ' 80% at weight 60 leaves final weight 40. The guaranteed mark is 80 × 0.6 = 48, and the
        ' required mark is (70 − 48) / 0.4 = 55.
        Dim form = Calculate("80", "60", "70", message)
        Assert.Null(message)
        Assert.Equal("40", form.txt_finalW.Text)
        Assert.Equal("48", form.txt_finalG.Text)
        Assert.Equal("55", form.txt_finalN.Text)
    End Sub

    <Theory>
    <InlineData("100", "there is no possible way for you to get 100% !")>
    <InlineData("40", "You can not possibly get a lower mark than 48% !")>
    Public Sub CalculateClearsADesiredMarkOutOfReach(ByVal desired As String, ByVal expected As String)
        Dim message As String = Nothing
        ' Desired 100 would need (100 − 48) / 0.4 = 130, and 40 lies below the guaranteed 48.
        Dim form = Calculate("80", "60", desired, message)
        Assert.Equal(expected, message)
        Assert.Equal("", form.txt_finalD.Text)
        Assert.Equal("", form.txt_finalN.Text)
        Assert.Equal("48", form.txt_finalG.Text)
    End Sub

    <Fact>
    Public Sub CalculateClearsEveryFieldOnAMarkThatIsNoNumber()
        Dim message As String = Nothing
        Dim form = Calculate("abc", "60", "70", message)
        Assert.Equal("Please ensure you have properly entered your grades!", message)
        For Each field In {form.txt_currentG, form.txt_currentW, form.txt_finalD, form.txt_finalN, form.txt_finalG, form.txt_finalW}
            Assert.Equal("", field.Text)
        Next
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxWithTitleAndVersion()
        Dim form As New GradeCalc()
        form.Show()
        form.AboutToolStripMenuItem.PerformClick()
        ' PerformClick has already returned with the box open, so the box does not block, and
        ' exactly one must exist.
        Dim about = Application.OpenForms.OfType(Of AboutBox)().Single()
        about.Close()
        form.Close()
        Assert.Equal("Grade Calculator", about.lbl_title.Text)
        Assert.Equal("Version 1.0.0.0", about.lbl_version.Text)
    End Sub
End Class
