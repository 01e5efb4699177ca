Public Class FrmMainTests

    ' Fills the form's inputs as the user does; token, kind and target are list indexes.
    Private Shared Sub Enter(ByVal characters As String, ByVal token As Integer, ByVal kind As Integer, ByVal nowLevel As String, ByVal hopeIndex As Integer)
        frmMain.Show()
        frmMain.txtGoNum.Text = characters
        frmMain.CobToken.SelectedIndex = token
        frmMain.CobKind.SelectedIndex = kind
        frmMain.txtNowUpNum.Text = nowLevel
        frmMain.CobHopeUp.SelectedIndex = hopeIndex
    End Sub

    Private Shared Function Results() As String()
        Return {frmMain.labGetDay.Text, frmMain.labUpResult.Text, frmMain.labLastUp.Text, frmMain.labNeedNum.Text, frmMain.labNeedDay.Text}
    End Function

    <Fact>
    Public Sub Calculates315PurpleShield()
        frmMain.Rab315.Checked = True
        frmMain.CobLevel.SelectedIndex = 0
        Enter("4", 0, 0, "3", 5)
        frmMain.BtnPlay.PerformClick()
        Assert.Equal({"0.4", "12", "45", "33", "83"}, Results())
    End Sub

End Class
