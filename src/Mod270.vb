''' <summary>
''' Looks up two numbers from fixed tables and writes them as text to labels on frmMain. Main270
''' copies the level text and two combo-box indexes from frmMain into module fields, then uses the
''' kind index to pick one NowUp_ routine, which fills labUpResult, and one Hope_ routine, which
''' fills labLastUp. These routines read only those fields, so Main270 must run first for them to
''' see the form's current values. Mod315P has the same shape with its own tables.
''' </summary>
Module Mod270
    ''' <summary>
    ''' Kept as raw text and turned into a number by Val inside each NowUp_ routine.
    ''' </summary>
    Dim NowUp As String
    ''' <summary>
    ''' SelectedIndex gives -1 when nothing is selected, and no Hope_ routine has a case for that.
    ''' </summary>
    Dim HopeUp As Int32
    Dim itemKind As Int32



    ''' <summary>
    ''' Reads all three inputs again on every call, so the labels show the form's state at the
    ''' moment of the call.
    ''' </summary>
    Public Sub Main270()

        NowUp = frmMain.txtNowUpNum.Text
        HopeUp = frmMain.CobHopeUp.SelectedIndex
        itemKind = frmMain.CobKind.SelectedIndex

        ' The two routines in each branch write different labels, so their order does not matter.
        ' A kind index outside 0 to 3, such as -1, writes nothing, and both labels keep their
        ' earlier text.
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
    ''' Val reads the leading digits and stops at the first other character, so "7" and "7x" both
    ''' show "77", while empty or non-numeric text gives 0 and shows "0". A value with no Case, such
    ''' as 11 or 2.5, sets nothing, and the label keeps its old text.
    ''' </summary>
    Public Sub NowUp_Shiled()
        Select Case Val(NowUp)
            Case 0
                frmMain.labUpResult.Text = "0"
            Case 1
                frmMain.labUpResult.Text = "3"
            Case 2
                frmMain.labUpResult.Text = "8"
            Case 3
                frmMain.labUpResult.Text = "15"
            Case 4
                frmMain.labUpResult.Text = "25"
            Case 5
                frmMain.labUpResult.Text = "38"
            Case 6
                frmMain.labUpResult.Text = "54"
            Case 7
                frmMain.labUpResult.Text = "77"
            Case 8
                frmMain.labUpResult.Text = "107"
            Case 9
                frmMain.labUpResult.Text = "145"
            Case 10
                frmMain.labUpResult.Text = "201"
        End Select
    End Sub

    ''' <summary>
    ''' Matches the NowUp_Shiled table up to level 4, then runs higher, so level 5 gives "39"
    ''' instead of "38".
    ''' </summary>
    Public Sub NowUp_SWeapon()
        Select Case Val(NowUp)
            Case 0
                frmMain.labUpResult.Text = "0"
            Case 1
                frmMain.labUpResult.Text = "3"
            Case 2
                frmMain.labUpResult.Text = "8"
            Case 3
                frmMain.labUpResult.Text = "15"
            Case 4
                frmMain.labUpResult.Text = "25"
            Case 5
                frmMain.labUpResult.Text = "39"
            Case 6
                frmMain.labUpResult.Text = "56"
            Case 7
                frmMain.labUpResult.Text = "81"
            Case 8
                frmMain.labUpResult.Text = "113"
            Case 9
                frmMain.labUpResult.Text = "154"
            Case 10
                frmMain.labUpResult.Text = "215"
        End Select
    End Sub

    ''' <summary>
    ''' For example, kind 2 with text "4" reaches case 4 here and shows "41".
    ''' </summary>
    Public Sub NowUp_TwoHand()
        Select Case Val(NowUp)
            Case 0
                frmMain.labUpResult.Text = "0"
            Case 1
                frmMain.labUpResult.Text = "5"
            Case 2
                frmMain.labUpResult.Text = "13"
            Case 3
                frmMain.labUpResult.Text = "24"
            Case 4
                frmMain.labUpResult.Text = "41"
            Case 5
                frmMain.labUpResult.Text = "63"
            Case 6
                frmMain.labUpResult.Text = "91"
            Case 7
                frmMain.labUpResult.Text = "132"
            Case 8
                frmMain.labUpResult.Text = "185"
            Case 9
                frmMain.labUpResult.Text = "253"
            Case 10
                frmMain.labUpResult.Text = "355"
        End Select
    End Sub

    ''' <summary>
    ''' Values rise with each level, from "0" at level 0 to "288" at level 10.
    ''' </summary>
    Public Sub NowUp_OneHand()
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
                frmMain.labUpResult.Text = "52"
            Case 6
                frmMain.labUpResult.Text = "75"
            Case 7
                frmMain.labUpResult.Text = "108"
            Case 8
                frmMain.labUpResult.Text = "151"
            Case 9
                frmMain.labUpResult.Text = "206"
            Case 10
                frmMain.labUpResult.Text = "288"
        End Select
    End Sub

    ''' <summary>
    ''' Index i shows the NowUp_Shiled value for level i + 1. Index 0 gives "3" (level 1) and index
    ''' 9 gives "201" (level 10), so both tables must be edited together to stay consistent.
    ''' </summary>
    Public Sub Hope_Shiled()
        Select Case HopeUp
            Case 0
                frmMain.labLastUp.Text = "3"
            Case 1
                frmMain.labLastUp.Text = "8"
            Case 2
                frmMain.labLastUp.Text = "15"
            Case 3
                frmMain.labLastUp.Text = "25"
            Case 4
                frmMain.labLastUp.Text = "38"
            Case 5
                frmMain.labLastUp.Text = "54"
            Case 6
                frmMain.labLastUp.Text = "77"
            Case 7
                frmMain.labLastUp.Text = "107"
            Case 8
                frmMain.labLastUp.Text = "145"
            Case 9
                frmMain.labLastUp.Text = "201"
        End Select
    End Sub

    ''' <summary>
    ''' Follows NowUp_SWeapon one level ahead, so index 4 gives "39", the value for level 5.
    ''' </summary>
    Public Sub Hope_SWeapon()
        Select Case HopeUp
            Case 0
                frmMain.labLastUp.Text = "3"
            Case 1
                frmMain.labLastUp.Text = "8"
            Case 2
                frmMain.labLastUp.Text = "15"
            Case 3
                frmMain.labLastUp.Text = "25"
            Case 4
                frmMain.labLastUp.Text = "39"
            Case 5
                frmMain.labLastUp.Text = "56"
            Case 6
                frmMain.labLastUp.Text = "81"
            Case 7
                frmMain.labLastUp.Text = "113"
            Case 8
                frmMain.labLastUp.Text = "154"
            Case 9
                frmMain.labLastUp.Text = "215"
        End Select
    End Sub

    ''' <summary>
    ''' For example, kind 2 with CobHopeUp index 6 shows "132", the NowUp_TwoHand value for level 7.
    ''' </summary>
    Public Sub Hope_TwoHand()
        Select Case HopeUp
            Case 0
                frmMain.labLastUp.Text = "5"
            Case 1
                frmMain.labLastUp.Text = "13"
            Case 2
                frmMain.labLastUp.Text = "24"
            Case 3
                frmMain.labLastUp.Text = "41"
            Case 4
                frmMain.labLastUp.Text = "63"
            Case 5
                frmMain.labLastUp.Text = "91"
            Case 6
                frmMain.labLastUp.Text = "132"
            Case 7
                frmMain.labLastUp.Text = "185"
            Case 8
                frmMain.labLastUp.Text = "253"
            Case 9
                frmMain.labLastUp.Text = "355"
        End Select
    End Sub

    ''' <summary>
    ''' Repeats NowUp_OneHand levels 1 to 10, so index 9 gives "288".
    ''' </summary>
    Public Sub Hope_OneHand()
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
                frmMain.labLastUp.Text = "52"
            Case 5
                frmMain.labLastUp.Text = "75"
            Case 6
                frmMain.labLastUp.Text = "108"
            Case 7
                frmMain.labLastUp.Text = "151"
            Case 8
                frmMain.labLastUp.Text = "206"
            Case 9
                frmMain.labLastUp.Text = "288"
        End Select
    End Sub

End Module
