''' <summary>
''' Drives the main form's default instance as a user would: it fills the inputs, clicks the
''' calculate or end button, and compares the five result labels with expected text. Every
''' calculation test uses Enter and Results, while ClickAndAnswer handles clicks that open a modal
''' dialog. All tests work on the same form instance, so each one picks its own tier radio button
''' and grade rather than relying on earlier state.
''' </summary>
Public Class FrmMainTests

    ' Fills the form's inputs as the user does; token, kind and target are list indexes.
    Private Shared Sub Enter(ByVal characters As String, ByVal token As Integer, ByVal kind As Integer, ByVal nowLevel As String, ByVal hopeIndex As Integer)
        ' The form is shown on every entry because the tests share one default instance and the
        ' closing test disposes it, after which the default instance is recreated on next use.
        frmMain.Show()
        frmMain.txtGoNum.Text = characters
        frmMain.CobToken.SelectedIndex = token
        frmMain.CobKind.SelectedIndex = kind
        frmMain.txtNowUpNum.Text = nowLevel
        frmMain.CobHopeUp.SelectedIndex = hopeIndex
    End Sub

    Private Shared Function Results() As String()
        ' Every test's expected array follows this label order.
        Return {frmMain.labGetDay.Text, frmMain.labUpResult.Text, frmMain.labLastUp.Text, frmMain.labNeedNum.Text, frmMain.labNeedDay.Text}
    End Function

    ' Clicks the button and answers the message box it opens; returns whether one was shown.
    Private Shared Function ClickAndAnswer(ByVal button As Button, ByVal answer As DialogResult) As Boolean
        Dim shown As Boolean = False
        ' A Windows Forms timer ticks only while messages are pumped, so it fires inside the modal
        ' loop the click starts; if no dialog opens, the click returns first and shown stays
        ' False.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Setting DialogResult on a modal form ends its modal loop,
                                   ' which lets PerformClick return.
                                   Dim dialog As Form = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog IsNot Nothing Then
                                       shown = True
                                       dialog.DialogResult = answer
                                   End If
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub Calculates315PurpleShield()
        frmMain.Rab315.Checked = True
        frmMain.CobLevel.SelectedIndex = 0
        Enter("4", 0, 0, "3", 5)
        frmMain.BtnPlay.PerformClick()
        Assert.Equal({"0.4", "12", "45", "33", "83"}, Results())
    End Sub

    <Fact>
    Public Sub Calculates315RedTwoHandWithToken()
        frmMain.Rab315.Checked = True
        frmMain.CobLevel.SelectedIndex = 1
        Enter("2", 1, 2, "2", 4)
        frmMain.BtnPlay.PerformClick()
        Assert.Equal({"0.4", "12", "59", "47", "118"}, Results())
    End Sub

    <Fact>
    Public Sub Tier330SetsItsGradeAndCalculates()
        frmMain.Rab330.Checked = True
        ' Choosing this tier fills in the grade and locks the list, so only the other inputs are
        ' entered.
        Assert.Equal("솔미키", frmMain.CobLevel.Text)
        Assert.False(frmMain.CobLevel.Enabled)
        Enter("3", 1, 3, "0", 9)
        frmMain.BtnPlay.PerformClick()
        Assert.Equal({"0.6", "0", "316", "316", "527"}, Results())
    End Sub

    <Fact>
    Public Sub Tier270SetsItsGradeAndCalculatesUntil315IsChosenAgain()
        frmMain.Rab270.Checked = True
        Assert.Equal("롤로팬서", frmMain.CobLevel.Text)
        Assert.False(frmMain.CobLevel.Enabled)
        Enter("3", 0, 1, "1", 3)
        frmMain.BtnPlay.PerformClick()
        Assert.Equal({"0.3", "3", "25", "22", "74"}, Results())
        frmMain.Rab315.Checked = True
        ' Switching back to 315 clears the grade and unlocks the list again.
        Assert.Equal("", frmMain.CobLevel.Text)
        Assert.True(frmMain.CobLevel.Enabled)
    End Sub

    <Fact>
    Public Sub DaysThatDivideExactlyAreNotRoundedUp()
        frmMain.Rab315.Checked = True
        frmMain.CobLevel.SelectedIndex = 0
        Enter("10", 0, 0, "0", 2)
        frmMain.BtnPlay.PerformClick()
        ' The last label must read exactly 12, not 13, for an evenly dividing case.
        Assert.Equal({"1", "0", "12", "12", "12"}, Results())
    End Sub

    <Fact>
    Public Sub InvalidInputStopsWithAMessage()
        frmMain.Rab315.Checked = True
        ' Text typed into a list box that matches none of its entries.
        For Each box As ComboBox In {frmMain.CobToken, frmMain.CobLevel, frmMain.CobKind, frmMain.CobHopeUp}
            ' CobLevel is reset on each pass because it is itself one of the boxes spoiled in this
            ' loop.
            frmMain.CobLevel.SelectedIndex = 0
            Enter("4", 0, 0, "3", 5)
            ' Clearing the selection first leaves the typed "08" as text matching no entry.
            box.SelectedIndex = -1
            box.Text = "08"
            Dim before As String() = Results()
            Assert.True(ClickAndAnswer(frmMain.BtnPlay, DialogResult.OK), box.Name)
            ' A rejected input must leave the labels from the previous run untouched.
            Assert.Equal(before, Results())
        Next
        frmMain.CobLevel.SelectedIndex = 0
        ' Each pair is characters and current level; zero characters, level 6 and level -1 must
        ' all be rejected.
        For Each entry As String() In {({"0", "3"}), ({"4", "6"}), ({"4", "-1"})}
            Enter(entry(0), 0, 0, entry(1), 5)
            Dim before As String() = Results()
            Assert.True(ClickAndAnswer(frmMain.BtnPlay, DialogResult.OK))
            Assert.Equal(before, Results())
        Next
        ' After rejecting the last entry, the form is expected to have cleared the current level
        ' box.
        Assert.Equal("", frmMain.txtNowUpNum.Text)
    End Sub

    <Fact>
    Public Sub EndClosesOnlyWhenConfirmed()
        ' Held in a local because frmMain would return a fresh instance after disposal, so
        ' IsDisposed has to be checked on this one.
        Dim form As frmMain = frmMain
        form.Show()
        ' Cancelling the confirmation leaves the form open; only OK disposes it.
        Assert.True(ClickAndAnswer(form.BtnEnd, DialogResult.Cancel))
        Assert.False(form.IsDisposed)
        Assert.True(ClickAndAnswer(form.BtnEnd, DialogResult.OK))
        Assert.True(form.IsDisposed)
    End Sub

End Class
