''' <summary>
''' Fills labUpResult and labLastUp on frmMain from fixed lookup tables chosen by an item kind,
''' using the same structure as Mod315R but different values. Main330 stores the current count text
''' and two combo-box indexes in module fields, then runs the NowUp_ and Hope_ routines for that
''' kind. NowUp_ routines cover counts 0 to 10, and Hope_ routines cover indexes 0 to 9. Hope_ index
''' i equals NowUp_ count i + 1 of the same kind. At every count, each value here is equal to or
''' larger than the matching Mod315R value; for example, Shiled count 2 gives 8 here against 7.
''' </summary>
Module Mod330
''' <summary>
''' Written only by Main330 and read by every lookup routine in this module. These fields are
''' separate from the same-named fields in Mod315R because each module keeps its own private copy.
''' </summary>
Private NowUp As String, HopeUp As Integer
Private itemKind As integer

Public Sub Main330()
    ' Val is applied later, so text with no leading digits ends up as count 0 and shows "0".
    NowUp = frmMain.txtNowUpNum.Text
    ' An index of -1 for no selection matches no Hope_ case and leaves labLastUp unchanged.
    HopeUp = frmMain.CobHopeUp.SelectedIndex
    itemKind = frmMain.CobKind.SelectedIndex

    ' Unqualified calls inside Mod330 bind to its own routines, even though Mod315R declares
    ' public Subs with the same names. Code outside both modules needs the module name to choose
    ' one.
    If itemKind = 0 Then
        NowUp_Shiled()
        Hope_Shiled()
    Else If itemKind = 1 Then
        NowUp_SWeapon()
        Hope_SWeapon()
    Else If itemKind = 2 Then
        NowUp_TwoHand()
        Hope_TwoHand()
    Else If itemKind = 3 Then
        NowUp_OneHand()
        Hope_OneHand()
    End If
End Sub
Public Sub NowUp_Shiled()
        ' Only whole counts 0 to 10 match. A fractional or larger count leaves labUpResult showing
        ' the result of an earlier run.
        Select Case Val(NowUp)
            Case Is = 0
                frmMain.labUpResult.Text = "0"
            Case Is = 1
                frmMain.labUpResult.Text = "3"
            Case Is = 2
                frmMain.labUpResult.Text = "8"
            Case Is = 3
                frmMain.labUpResult.Text = "15"
            Case Is = 4
                frmMain.labUpResult.Text = "25"
            Case Is = 5
                frmMain.labUpResult.Text = "38"
            Case Is = 6
                frmMain.labUpResult.Text = "55"
            Case Is = 7
                frmMain.labUpResult.Text = "80"
            Case Is = 8
                frmMain.labUpResult.Text = "113"
            Case Is = 9
                frmMain.labUpResult.Text = "155"
            Case Is = 10
                frmMain.labUpResult.Text = "219"
        End Select
End Sub
''' <summary>
''' From count 3 upward, these values exceed the Shiled table, for example 26 against 25 at count 4.
''' Each value is paired one index lower in Hope_SWeapon.
''' </summary>
Public Sub NowUp_SWeapon()
    
        Select Case Val(NowUp)
            Case Is = 0
                frmMain.labUpResult.Text = "0"
            Case Is = 1
                frmMain.labUpResult.Text = "3"
            Case Is = 2
                frmMain.labUpResult.Text = "8"
            Case Is = 3
                frmMain.labUpResult.Text = "15"
            Case Is = 4
                frmMain.labUpResult.Text = "26"
            Case Is = 5
                frmMain.labUpResult.Text = "40"
            Case Is = 6
                frmMain.labUpResult.Text = "59"
            Case Is = 7
                frmMain.labUpResult.Text = "87"
            Case Is = 8
                frmMain.labUpResult.Text = "123"
            Case Is = 9
                frmMain.labUpResult.Text = "169"
            Case Is = 10
                frmMain.labUpResult.Text = "239"
        End Select

End Sub
''' <summary>
''' The steepest table in this module, reaching 393 at count 10. Hope_TwoHand index 9 must repeat
''' that value.
''' </summary>
Public Sub NowUp_TwoHand()
        Select Case Val(NowUp)
            Case Is = 0
                frmMain.labUpResult.Text = "0"
            Case Is = 1
                frmMain.labUpResult.Text = "5"
            Case Is = 2
                frmMain.labUpResult.Text = "13"
            Case Is = 3
                frmMain.labUpResult.Text = "25"
            Case Is = 4
                frmMain.labUpResult.Text = "43"
            Case Is = 5
                frmMain.labUpResult.Text = "66"
            Case Is = 6
                frmMain.labUpResult.Text = "97"
            Case Is = 7
                frmMain.labUpResult.Text = "142"
            Case Is = 8
                frmMain.labUpResult.Text = "201"
            Case Is = 9
                frmMain.labUpResult.Text = "277"
            Case Is = 10
                frmMain.labUpResult.Text = "393"
        End Select
End Sub
''' <summary>
''' Each value is paired one index lower in Hope_OneHand. For example, count 5 gives 54, which
''' Hope_OneHand shows at index 4.
''' </summary>
Public Sub NowUp_OneHand()
        Select Case Val(NowUp)
            Case Is = 0
                frmMain.labUpResult.Text = "0"
            Case Is = 1
                frmMain.labUpResult.Text = "4"
            Case Is = 2
                frmMain.labUpResult.Text = "11"
            Case Is = 3
                frmMain.labUpResult.Text = "21"
            Case Is = 4
                frmMain.labUpResult.Text = "35"
            Case Is = 5
                frmMain.labUpResult.Text = "54"
            Case Is = 6
                frmMain.labUpResult.Text = "79"
            Case Is = 7
                frmMain.labUpResult.Text = "115"
            Case Is = 8
                frmMain.labUpResult.Text = "162"
            Case Is = 9
                frmMain.labUpResult.Text = "223"
            Case Is = 10
                frmMain.labUpResult.Text = "316"
        End Select
End Sub
''' <summary>
''' Index 0 shows 3, the value NowUp_Shiled gives for count 1. For example, index 7 shows 113,
''' matching count 8.
''' </summary>
Public Sub Hope_Shiled()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "3"
            Case Is = 1
                frmMain.labLastUp.Text = "8"
            Case Is = 2
                frmMain.labLastUp.Text = "15"
            Case Is = 3
                frmMain.labLastUp.Text = "25"
            Case Is = 4
                frmMain.labLastUp.Text = "38"
            Case Is = 5
                frmMain.labLastUp.Text = "55"
            Case Is = 6
                frmMain.labLastUp.Text = "80"
            Case Is = 7
                frmMain.labLastUp.Text = "113"
            Case Is = 8
                frmMain.labLastUp.Text = "155"
            Case Is = 9
                frmMain.labLastUp.Text = "219"
        End Select
End Sub
''' <summary>
''' Pairs with NowUp_SWeapon by the one-step offset. For example, index 3 shows 26, the value for
''' count 4.
''' </summary>
Public Sub Hope_SWeapon()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "3"
            Case Is = 1
                frmMain.labLastUp.Text = "8"
            Case Is = 2
                frmMain.labLastUp.Text = "15"
            Case Is = 3
                frmMain.labLastUp.Text = "26"
            Case Is = 4
                frmMain.labLastUp.Text = "40"
            Case Is = 5
                frmMain.labLastUp.Text = "59"
            Case Is = 6
                frmMain.labLastUp.Text = "87"
            Case Is = 7
                frmMain.labLastUp.Text = "123"
            Case Is = 8
                frmMain.labLastUp.Text = "169"
            Case Is = 9
                frmMain.labLastUp.Text = "239"
        End Select
End Sub
''' <summary>
''' Pairs with NowUp_TwoHand by the one-step offset. For example, index 5 shows 97, the value for
''' count 6.
''' </summary>
Public Sub Hope_TwoHand()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "5"
            Case Is = 1
                frmMain.labLastUp.Text = "13"
            Case Is = 2
                frmMain.labLastUp.Text = "25"
            Case Is = 3
                frmMain.labLastUp.Text = "43"
            Case Is = 4
                frmMain.labLastUp.Text = "66"
            Case Is = 5
                frmMain.labLastUp.Text = "97"
            Case Is = 6
                frmMain.labLastUp.Text = "142"
            Case Is = 7
                frmMain.labLastUp.Text = "201"
            Case Is = 8
                frmMain.labLastUp.Text = "277"
            Case Is = 9
                frmMain.labLastUp.Text = "393"
        End Select
End Sub
''' <summary>
''' Pairs with NowUp_OneHand by the one-step offset. For example, index 9 shows 316, the top value
''' for count 10.
''' </summary>
Public Sub Hope_OneHand()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "4"
            Case Is = 1
                frmMain.labLastUp.Text = "11"
            Case Is = 2
                frmMain.labLastUp.Text = "21"
            Case Is = 3
                frmMain.labLastUp.Text = "35"
            Case Is = 4
                frmMain.labLastUp.Text = "54"
            Case Is = 5
                frmMain.labLastUp.Text = "79"
            Case Is = 6
                frmMain.labLastUp.Text = "115"
            Case Is = 7
                frmMain.labLastUp.Text = "162"
            Case Is = 8
                frmMain.labLastUp.Text = "223"
            Case Is = 9
                frmMain.labLastUp.Text = "316"
        End Select
End Sub
End Module
