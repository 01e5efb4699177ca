''' <summary>
''' Fills labUpResult and labLastUp on frmMain with numbers taken from this module's own fixed
''' tables. Main315P copies txtNowUpNum's text and the CobHopeUp and CobKind indexes into private
''' fields. It then calls one NowUp_ routine and one Hope_ routine for the chosen kind, and those
''' routines read only those fields. Each table is a Select Case that turns a level or an index into
''' a literal string.
''' </summary>
Module Mod315P
    ''' <summary>
    ''' Text is parsed by Val on each lookup, so only whole values from 0 to 10 match a case.
    ''' </summary>
    Dim NowUp As String
    ''' <summary>
    ''' Valid cases are 0 to 9; -1, meaning no selection, matches nothing.
    ''' </summary>
    Dim HopeUp As Int32
    Dim itemKind As Int32


    ''' <summary>
    ''' Must run before the lookup routines, since they use the fields it sets and not the form.
    ''' </summary>
    Public Sub Main315P()

        NowUp = frmMain.txtNowUpNum.Text
        HopeUp = frmMain.CobHopeUp.SelectedIndex
        itemKind = frmMain.CobKind.SelectedIndex

        ' Kinds 0 to 3 each have a pair of routines. Any other index leaves both labels showing
        ' whatever they held before.
        If itemKind = 0 Then
            NowUp_Shiled()
            Hope_Shiled()
        ElseIf itemKind = 1 Then
            NowUp_SWeapon()
            Hope_SWeapon()
        ElseIf itemKind = 2 Then
            NowUp_TwoHand()
            Hope_TwoHand()
        ElseIf itemKind = 3 Then
            NowUp_OneHand()
            Hope_OneHand()
        End If


    End Sub

    ''' <summary>
    ''' Example: text "4" gives Val 4 and shows "20". Text "abc" gives Val 0 and shows "0". Text
    ''' "12" matches no case, so labUpResult is left unchanged.
    ''' </summary>
    Public Sub NowUp_Shiled()
        Select Case Val(NowUp)
            Case 0
                frmMain.labUpResult.Text = "0"
            Case 1
                frmMain.labUpResult.Text = "3"
            Case 2
                frmMain.labUpResult.Text = "7"
            Case 3
                frmMain.labUpResult.Text = "12"
            Case 4
                frmMain.labUpResult.Text = "20"
            Case 5
                frmMain.labUpResult.Text = "31"
            Case 6
                frmMain.labUpResult.Text = "45"
            Case 7
                frmMain.labUpResult.Text = "65"
            Case 8
                frmMain.labUpResult.Text = "91"
            Case 9
                frmMain.labUpResult.Text = "125"
            Case 10
                frmMain.labUpResult.Text = "176"
        End Select
    End Sub

    ''' <summary>
    ''' Equals the NowUp_Shiled table through level 2, then differs from level 3, where it shows
    ''' "13" instead of "12".
    ''' </summary>
    Public Sub NowUp_SWeapon()
        Select Case Val(NowUp)
            Case 0
                frmMain.labUpResult.Text = "0"
            Case 1
                frmMain.labUpResult.Text = "3"
            Case 2
                frmMain.labUpResult.Text = "7"
            Case 3
                frmMain.labUpResult.Text = "13"
            Case 4
                frmMain.labUpResult.Text = "22"
            Case 5
                frmMain.labUpResult.Text = "34"
            Case 6
                frmMain.labUpResult.Text = "49"
            Case 7
                frmMain.labUpResult.Text = "71"
            Case 8
                frmMain.labUpResult.Text = "100"
            Case 9
                frmMain.labUpResult.Text = "137"
            Case 10
                frmMain.labUpResult.Text = "193"
        End Select
    End Sub

    ''' <summary>
    ''' Example: kind 2 with text "6" shows "78". Fractional text such as "6.5" has no case and
    ''' changes nothing.
    ''' </summary>
    Public Sub NowUp_TwoHand()
        Select Case Val(NowUp)
            Case 0
                frmMain.labUpResult.Text = "0"
            Case 1
                frmMain.labUpResult.Text = "4"
            Case 2
                frmMain.labUpResult.Text = "11"
            Case 3
                frmMain.labUpResult.Text = "20"
            Case 4
                frmMain.labUpResult.Text = "34"
            Case 5
                frmMain.labUpResult.Text = "53"
            Case 6
                frmMain.labUpResult.Text = "78"
            Case 7
                frmMain.labUpResult.Text = "114"
            Case 8
                frmMain.labUpResult.Text = "161"
            Case 9
                frmMain.labUpResult.Text = "222"
            Case 10
                frmMain.labUpResult.Text = "314"
        End Select
    End Sub

    ''' <summary>
    ''' Values rise with each level, from "0" at level 0 to "254" at level 10.
    ''' </summary>
    Public Sub NowUp_OneHand()
        Select Case Val(NowUp)
            Case 0
                frmMain.labUpResult.Text = "0"
            Case 1
                frmMain.labUpResult.Text = "4"
            Case 2
                frmMain.labUpResult.Text = "9"
            Case 3
                frmMain.labUpResult.Text = "17"
            Case 4
                frmMain.labUpResult.Text = "29"
            Case 5
                frmMain.labUpResult.Text = "44"
            Case 6
                frmMain.labUpResult.Text = "64"
            Case 7
                frmMain.labUpResult.Text = "93"
            Case 8
                frmMain.labUpResult.Text = "131"
            Case 9
                frmMain.labUpResult.Text = "180"
            Case 10
                frmMain.labUpResult.Text = "254"
        End Select
    End Sub

    ''' <summary>
    ''' Index i gives the NowUp_Shiled value for level i + 1. Index 0 gives "3" and index 9 gives
    ''' "176", so a change to one table needs the same change in the other.
    ''' </summary>
    Public Sub Hope_Shiled()
        Select Case HopeUp
            Case 0
                frmMain.labLastUp.Text = "3"
            Case 1
                frmMain.labLastUp.Text = "7"
            Case 2
                frmMain.labLastUp.Text = "12"
            Case 3
                frmMain.labLastUp.Text = "20"
            Case 4
                frmMain.labLastUp.Text = "31"
            Case 5
                frmMain.labLastUp.Text = "45"
            Case 6
                frmMain.labLastUp.Text = "65"
            Case 7
                frmMain.labLastUp.Text = "91"
            Case 8
                frmMain.labLastUp.Text = "125"
            Case 9
                frmMain.labLastUp.Text = "176"
        End Select
    End Sub

    ''' <summary>
    ''' Index 2 gives "13", the NowUp_SWeapon value for level 3.
    ''' </summary>
    Public Sub Hope_SWeapon()
        Select Case HopeUp
            Case 0
                frmMain.labLastUp.Text = "3"
            Case 1
                frmMain.labLastUp.Text = "7"
            Case 2
                frmMain.labLastUp.Text = "13"
            Case 3
                frmMain.labLastUp.Text = "22"
            Case 4
                frmMain.labLastUp.Text = "34"
            Case 5
                frmMain.labLastUp.Text = "49"
            Case 6
                frmMain.labLastUp.Text = "71"
            Case 7
                frmMain.labLastUp.Text = "100"
            Case 8
                frmMain.labLastUp.Text = "137"
            Case 9
                frmMain.labLastUp.Text = "193"
        End Select
    End Sub

    ''' <summary>
    ''' Example: CobHopeUp index 5 with kind 2 shows "78", the same as level 6 in NowUp_TwoHand.
    ''' </summary>
    Public Sub Hope_TwoHand()
        Select Case HopeUp
            Case 0
                frmMain.labLastUp.Text = "4"
            Case 1
                frmMain.labLastUp.Text = "11"
            Case 2
                frmMain.labLastUp.Text = "20"
            Case 3
                frmMain.labLastUp.Text = "34"
            Case 4
                frmMain.labLastUp.Text = "53"
            Case 5
                frmMain.labLastUp.Text = "78"
            Case 6
                frmMain.labLastUp.Text = "114"
            Case 7
                frmMain.labLastUp.Text = "161"
            Case 8
                frmMain.labLastUp.Text = "222"
            Case 9
                frmMain.labLastUp.Text = "314"
        End Select
    End Sub

    ''' <summary>
    ''' Repeats NowUp_OneHand levels 1 to 10, so index 0 gives "4" and index 9 gives "254".
    ''' </summary>
    Public Sub Hope_OneHand()
        Select Case HopeUp
            Case 0
                frmMain.labLastUp.Text = "4"
            Case 1
                frmMain.labLastUp.Text = "9"
            Case 2
                frmMain.labLastUp.Text = "17"
            Case 3
                frmMain.labLastUp.Text = "29"
            Case 4
                frmMain.labLastUp.Text = "44"
            Case 5
                frmMain.labLastUp.Text = "64"
            Case 6
                frmMain.labLastUp.Text = "93"
            Case 7
                frmMain.labLastUp.Text = "131"
            Case 8
                frmMain.labLastUp.Text = "180"
            Case 9
                frmMain.labLastUp.Text = "254"
        End Select
    End Sub


End Module
