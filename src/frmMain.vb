''' <summary>
''' Form that estimates a remaining count and the number of days needed to cover it. Two radio
''' buttons lock the grade combo to a fixed value, while Rab315 leaves the grade to the user.
''' BtnPlay_Click validates the inputs and derives a daily gain from txtGoNum and the token choice.
''' It then calls one Mod routine, which must fill labLastUp and labUpResult before their difference
''' is read and divided by that gain.
''' </summary>
Public Class frmMain

    Private Sub Rab330_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rab330.CheckedChanged

        If Rab330.Checked = True Then
            ' This fixed text is not a list selection, so the grade check in BtnPlay_Click tests
            ' SelectedIndex only when Rab315 is checked.
            CobLevel.Text = "솔미키"
            CobLevel.Enabled = False
        ElseIf Rab330.Checked = False Then
            ' Clearing the text makes the empty-grade check fail until the user picks a grade
            ' again.
            CobLevel.Text = ""
            CobLevel.Enabled = True
        End If

    End Sub

    Private Sub Rab270_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rab270.CheckedChanged

        If Rab270.Checked = True Then
            CobLevel.Text = "롤로팬서"
            CobLevel.Enabled = False
        ElseIf Rab270.Checked = False Then
            CobLevel.Text = ""
            CobLevel.Enabled = True
        End If

    End Sub


    Private Sub BtnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlay.Click

        '변수 선언부
        Dim Numgo As String = txtGoNum.Text
        Dim getDay As Double
        Dim needDay As Double

        Dim Numnow As String = txtNowUpNum.Text
        Dim needNum As Integer


        'Exception Error
        If Val(Numgo) <= 0 Then

            ' Checks run in order and only the first failure is shown; Val turns non-numeric text
            ' into 0, which fails here.
            MsgBox("캐릭터 수는 1 이상이여야 합니다.")
            Exit Sub

        ElseIf CobHopeUp.Text <> "" And Val(Numnow) >= Val(CobHopeUp.Text) Then

            MsgBox("희망 초월 단계는 현재 단계 보다 높아야 합니다.")
            Exit Sub

        ElseIf CobHopeUp.Text = "" Or CobHopeUp.SelectedIndex = -1 Then

            MsgBox("희망 초월 단계를 확인해주세요.")
            Exit Sub

        ElseIf CobKind.Text = "" Or CobKind.SelectedIndex = -1 Then

            MsgBox("아이템 종류를 확인해주세요.")
            Exit Sub

        ElseIf CobLevel.Text = "" Or (Rab315.Checked And CobLevel.SelectedIndex = -1) Then

            MsgBox("아이템 등급을 확인해주세요.")
            Exit Sub

        ElseIf CobToken.Text = "" Or CobToken.SelectedIndex = -1 Then

            MsgBox("토큰 소지 여부를 확인해 주세요.")
            Exit Sub

        ElseIf Val(Numnow) < 0 Or Val(Numnow) >= 11 Then

            ' Only current values 0 through 10 pass; the field is cleared and focused for
            ' re-entry.
            MsgBox("초월 단계는 0~10의 범위입니다.")
            txtNowUpNum.Text = ""
            txtNowUpNum.Focus()
            Exit Sub
        End If


        'Action
        getDay = Val(Numgo) / 10

        ' Index 0 uses Numgo/10 per day and index 1 doubles it, e.g. 25 gives 2.5 or 5.
        If CobToken.SelectedIndex = 0 Then

            labGetDay.Text = getDay

        ElseIf CobToken.SelectedIndex = 1 Then

            labGetDay.Text = getDay * 2

        End If


        If Rab330.Checked = True Then

            Mod330.Main330()

        ElseIf Rab315.Checked = True Then

            If CobLevel.SelectedIndex = 0 Then
                Mod315P.Main315P()
            ElseIf CobLevel.SelectedIndex = 1 Then
                Mod315R.Main315R()
            End If

        ElseIf Rab270.Checked = True Then

            Mod270.Main270()

        End If


        ' Val returns Double, and assigning to the Integer rounds the difference.
        needNum = Val(labLastUp.Text) - Val(labUpResult.Text)

        labNeedNum.Text = needNum
        needDay = needNum / Val(labGetDay.Text)

        ' Rounds a fractional day count up: 7 / 2.5 = 2.8 gives 3, while 10 / 2.5 = 4 stays 4.
        If needDay > Int(needNum / Val(labGetDay.Text)) And needDay < Int(needNum / Val(labGetDay.Text)) + 1 Then

            labNeedDay.Text = Int(needDay + 1)

        Else
            labNeedDay.Text = Int(needDay)
        End If


    End Sub

    Private Sub BtnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnd.Click

        ' The form closes only when the user confirms with OK.
        If MsgBox("정말로 종료하십니까? 데이터는 저장되지 않습니다.", MsgBoxStyle.OkCancel, "프로그램 종료") = MsgBoxResult.Ok Then
            Me.Close()
        End If

    End Sub

End Class
