''' <summary>
''' Each test starts the program as its Main does (My.Application's Run) under the display, and does one
''' job in the main window once it is up, as a user would.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub Start_OpensTheMainWindowCentredOnThePrimaryScreen()
        ' Centring is checked against the primary screen's full bounds, allowing one pixel either
        ' way for the integer halving of odd differences.
        RunProgram(Sub(form)
                       Dim screen = System.Windows.Forms.Screen.PrimaryScreen.Bounds
                       Assert.True(form.Visible)
                       Assert.Equal("AnyBase Converter", form.Text)
                       Assert.InRange(form.Left, (screen.Width - form.Width) \ 2 - 1, (screen.Width - form.Width) \ 2 + 1)
                       Assert.InRange(form.Top, (screen.Height - form.Height) \ 2 - 1, (screen.Height - form.Height) \ 2 + 1)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Convert_PadsOtherBasesToFourDigitsAndLeavesBaseTenUnpadded()
        RunProgram(Sub(form)
                       ' Other bases are padded to four digits, so 255 in base 10 is FF and shows
                       ' as 00FF. Base-ten output is not padded, so 1F gives 31.
                       Assert.Equal("00FF", Convert(form, "255", "10", "16"))
                       Assert.False(form.Text1.Visible)
                       Assert.Equal("31", Convert(form, "1F", "16", "10"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Convert_ShowsTheMismatchMessageForADigitTheFromBaseLacks()
        RunProgram(Sub(form)
                       ' 19 holds the digit 9, which base 9 lacks, so the result falls back to
                       ' 0000 and Text2 shows. 18 is valid and hides it again.
                       Assert.Equal("0000", Convert(form, "19", "9", "2"))
                       Assert.True(form.Text2.Visible)
                       Convert(form, "18", "9", "2")
                       Assert.False(form.Text2.Visible)
                       ' An empty from-base is expected to show the mismatch message Text2, not
                       ' the range message.
                       Convert(form, "18", "", "2")
                       Assert.True(form.Text2.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Convert_ShowsTheRangeMessageForABaseOutsideTwoToThirtySeven()
        RunProgram(Sub(form)
                       ' Each failing case follows a valid conversion, so Text1 starts hidden and
                       ' its showing comes from the bad base: first 38, above the range, then x,
                       ' which is no number.
                       Convert(form, "255", "10", "16")
                       Assert.Equal("0000", Convert(form, "255", "10", "38"))
                       Assert.True(form.Text1.Visible)
                       Convert(form, "255", "10", "16")
                       Assert.Equal("0000", Convert(form, "255", "10", "x"))
                       Assert.True(form.Text1.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Convert_GivesZeroAsFourZerosInAnyBase()
        RunProgram(Sub(form)
                       Assert.Equal("0000", Convert(form, "0", "10", "2"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Convert_IsExactUpToTheLimitAndRefusesOneOver()
        RunProgram(Sub(form)
                       ' 999999999 is 3B9AC9FF, eight digits, so padding only sets a minimum
                       ' width. 1000000001 is refused with 0000 and the range message.
                       Assert.Equal("3B9AC9FF", Convert(form, "999999999", "10", "16"))
                       Assert.Equal("0000", Convert(form, "1000000001", "10", "16"))
                       Assert.True(form.Text1.Visible)
                       Convert(form, "999999999", "10", "16")
                       ' FFFFFFFFFF in base 16 is also over the limit, so too large an input is
                       ' refused whatever its base.
                       Assert.Equal("0000", Convert(form, "FFFFFFFFFF", "16", "2"))
                       Assert.True(form.Text1.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub PresetOptions_PutTheirBaseInTheBaseBox()
        RunProgram(Sub(form)
                       ' PerformClick on a preset option writes its base into that side's base
                       ' box.
                       form._FromHexOpt_0.PerformClick()
                       Assert.Equal("16", form.BaseFrom_Text.Text)
                       form._ToOctOpt_1.PerformClick()
                       Assert.Equal("8", form.BaseTo_Text.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ClickingABaseBox_SelectsThatSidesCustomOption()
        RunProgram(Sub(form)
                       ' Clicking into a base box is expected to check that side's custom option
                       ' and leave decimal (from) or binary (to) unchecked.
                       Click(form.BaseFrom_Text)
                       Assert.True(form._FromCustomOpt_0.Checked)
                       Assert.False(form._FromDecOpt_0.Checked)
                       Click(form.BaseTo_Text)
                       Assert.True(form._ToCustomOpt_4.Checked)
                       Assert.False(form._ToBinOpt_0.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub HelpAbout_ShowsTheProgramsNameAndOpensAgainAfterOK()
        RunProgram(Sub(form)
                       form.AboutToolStripMenuItem.PerformClick()
                       ' Single fails unless exactly one About box is open.
                       Dim about = Application.OpenForms.OfType(Of AnyBase.AboutBox1)().Single()
                       Assert.True(about.Visible)
                       Assert.Equal("AnyBase Converter", about.ProductLabel.Text)
                       about.OKButton.PerformClick()
                       ' OK must close and dispose the box, and the next menu click must then show
                       ' a new visible one.
                       Assert.True(about.IsDisposed)
                       form.AboutToolStripMenuItem.PerformClick()
                       Assert.True(Application.OpenForms.OfType(Of AnyBase.AboutBox1)().Single().Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub FileExit_EndsTheProgram()
        RunProgram(Sub(form)
                       form.ExitToolStripMenuItem.PerformClick()
                       Assert.Empty(Application.OpenForms)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Fills the number box and both base boxes, clicks Command1 and returns whatever Result then
    ''' shows.
    ''' </summary>
    Private Shared Function Convert(ByVal form As AnyBase.MainForm, ByVal number As String, ByVal baseFrom As String, ByVal baseTo As String) As String
        form.Number_Text.Text = number
        form.BaseFrom_Text.Text = baseFrom
        form.BaseTo_Text.Text = baseTo
        form.Command1.PerformClick()
        Return form.Result.Text
    End Function

    ''' <summary>A mouse click on a control that has no PerformClick.</summary>
    Private Shared Sub Click(ByVal control As Control)
        ' OnClick is protected, so it is reached by reflection to raise Click as a mouse click
        ' would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the program until its main window closes: the job runs once the window is up, then every window
    ''' still open is closed. A failure in the job is thrown here.
    ''' </summary>
    Private Shared Sub RunProgram(ByVal job As Action(Of AnyBase.MainForm))
        Dim failure As ExceptionDispatchInfo = Nothing
        ' The handler is declared before it is assigned so that the lambda can refer to itself
        ' when unhooking.
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub(sender, e)
                     ' Idle fires each time the message queue empties, so unhooking first makes
                     ' the job run only once.
                     RemoveHandler Application.Idle, onIdle
                     Try
                         job(Application.OpenForms.OfType(Of AnyBase.MainForm)().Single())
                     Catch ex As Exception
                         ' The exception is kept rather than let out of the message loop, so it
                         ' can be rethrown with its stack trace after Run returns.
                         failure = ExceptionDispatchInfo.Capture(ex)
                     End Try
                     ' ToList copies OpenForms first, because closing a form removes it from that
                     ' collection during the loop.
                     For Each open In Application.OpenForms.Cast(Of Form)().ToList()
                         open.Close()
                     Next
                 End Sub
        AddHandler Application.Idle, onIdle
        ' Starts the application with no arguments and blocks until its message loop ends.
        Call New AnyBase.My.MyApplication().Run(New String() {})
        If failure IsNot Nothing Then failure.Throw()
    End Sub

End Class
