''' <summary>
''' Fills two result labels on frmMain from fixed lookup tables chosen by an item kind. Main315R
''' copies the current count text and two combo-box indexes into the module fields, then runs one
''' NowUp_ routine and one Hope_ routine for that kind, in that order. Each NowUp_ routine maps a
''' current count of 0 to 10 to a number shown in labUpResult. Each Hope_ routine maps a hoped-for
''' index of 0 to 9 to a number shown in labLastUp. Hope_ index i shows the same value as NowUp_
''' count i + 1 of the same kind, so index 0 stands for a count of 1.
''' </summary>
Module Mod315R
''' <summary>
''' Only Main315R writes these fields, and the lookup routines read them. A routine called on its
''' own therefore works on whatever the last Main315R call left here.
''' </summary>
Private NowUp As String, HopeUp As Integer
Private itemKind As integer

Public Sub Main315R()
    ' Kept as raw text and converted later with Val in each NowUp_ routine, so non-numeric input
    ' is not rejected at this point.
    NowUp = frmMain.txtNowUpNum.Text
    ' SelectedIndex is -1 when nothing is chosen. That matches no Case in the Hope_ routines, so
    ' labLastUp then keeps its previous text.
    HopeUp = frmMain.CobHopeUp.SelectedIndex
    itemKind = frmMain.CobKind.SelectedIndex

    ' Kind indexes 0 to 3 select the Shiled, SWeapon, TwoHand and OneHand tables. Any other index,
    ' including -1 for no selection, updates neither label.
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
        ' Val reads the leading number of the text, so "4abc" gives 4, and text with no leading
        ' digits gives 0, which shows "0". A fractional entry such as "2.5", or a count above 10,
        ' matches no Case and leaves labUpResult unchanged from the previous run.
        Select Case Val(NowUp)
            Case Is = 0
                frmMain.labUpResult.Text = "0"
            Case Is = 1
                frmMain.labUpResult.Text = "3"
            Case Is = 2
                frmMain.labUpResult.Text = "7"
            Case Is = 3
                frmMain.labUpResult.Text = "13"
            Case Is = 4
                frmMain.labUpResult.Text = "22"
            Case Is = 5
                frmMain.labUpResult.Text = "34"
            Case Is = 6
                frmMain.labUpResult.Text = "49"
            Case Is = 7
                frmMain.labUpResult.Text = "71"
            Case Is = 8
                frmMain.labUpResult.Text = "100"
            Case Is = 9
                frmMain.labUpResult.Text = "137"
            ' Count 10 is the top of every NowUp_ table. The Hope_ tables stop at index 9, whose
            ' value equals this one (192 here), so the largest hoped value equals the top current
            ' value.
            Case Is = 10
                frmMain.labUpResult.Text = "192"
        End Select
End Sub
''' <summary>
''' Has the same layout as NowUp_Shiled with its own values. Each value here reappears one index
''' lower in Hope_SWeapon, so editing one table without the other breaks that pairing.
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
                frmMain.labUpResult.Text = "14"
            Case Is = 4
                frmMain.labUpResult.Text = "24"
            Case Is = 5
                frmMain.labUpResult.Text = "37"
            Case Is = 6
                frmMain.labUpResult.Text = "53"
            Case Is = 7
                frmMain.labUpResult.Text = "77"
            Case Is = 8
                frmMain.labUpResult.Text = "108"
            Case Is = 9
                frmMain.labUpResult.Text = "148"
            Case Is = 10
                frmMain.labUpResult.Text = "208"
        End Select

End Sub
''' <summary>
''' Holds the steepest of the four tables, rising from 5 at count 1 to 343 at count 10. Each value
''' is paired one index lower in Hope_TwoHand.
''' </summary>
Public Sub NowUp_TwoHand()
        Select Case Val(NowUp)
            Case Is = 0
                frmMain.labUpResult.Text = "0"
            Case Is = 1
                frmMain.labUpResult.Text = "5"
            Case Is = 2
                frmMain.labUpResult.Text = "12"
            Case Is = 3
                frmMain.labUpResult.Text = "22"
            Case Is = 4
                frmMain.labUpResult.Text = "38"
            Case Is = 5
                frmMain.labUpResult.Text = "59"
            Case Is = 6
                frmMain.labUpResult.Text = "86"
            Case Is = 7
                frmMain.labUpResult.Text = "126"
            Case Is = 8
                frmMain.labUpResult.Text = "177"
            Case Is = 9
                frmMain.labUpResult.Text = "243"
            Case Is = 10
                frmMain.labUpResult.Text = "343"
        End Select
End Sub
''' <summary>
''' The values here sit between the SWeapon and TwoHand tables at every count above 0, for example
''' 31 at count 4 against 24 and 38.
''' </summary>
Public Sub NowUp_OneHand()
        Select Case Val(NowUp)
            Case Is = 0
                frmMain.labUpResult.Text = "0"
            Case Is = 1
                frmMain.labUpResult.Text = "4"
            Case Is = 2
                frmMain.labUpResult.Text = "10"
            Case Is = 3
                frmMain.labUpResult.Text = "18"
            Case Is = 4
                frmMain.labUpResult.Text = "31"
            Case Is = 5
                frmMain.labUpResult.Text = "48"
            Case Is = 6
                frmMain.labUpResult.Text = "70"
            Case Is = 7
                frmMain.labUpResult.Text = "102"
            Case Is = 8
                frmMain.labUpResult.Text = "143"
            Case Is = 9
                frmMain.labUpResult.Text = "196"
            Case Is = 10
                frmMain.labUpResult.Text = "276"
        End Select
End Sub
''' <summary>
''' HopeUp is a combo-box position, not a parsed number, so Case 0 shows 3, which is the value
''' NowUp_Shiled gives for count 1. For example, index 4 shows 34, matching a current count of 5.
''' </summary>
Public Sub Hope_Shiled()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "3"
            Case Is = 1
                frmMain.labLastUp.Text = "7"
            Case Is = 2
                frmMain.labLastUp.Text = "13"
            Case Is = 3
                frmMain.labLastUp.Text = "22"
            Case Is = 4
                frmMain.labLastUp.Text = "34"
            Case Is = 5
                frmMain.labLastUp.Text = "49"
            Case Is = 6
                frmMain.labLastUp.Text = "71"
            Case Is = 7
                frmMain.labLastUp.Text = "100"
            Case Is = 8
                frmMain.labLastUp.Text = "137"
            Case Is = 9
                frmMain.labLastUp.Text = "192"
        End Select
End Sub
''' <summary>
''' Pairs with NowUp_SWeapon by the same one-step offset. For example, index 2 shows 14, the value
''' for count 3.
''' </summary>
Public Sub Hope_SWeapon()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "3"
            Case Is = 1
                frmMain.labLastUp.Text = "8"
            Case Is = 2
                frmMain.labLastUp.Text = "14"
            Case Is = 3
                frmMain.labLastUp.Text = "24"
            Case Is = 4
                frmMain.labLastUp.Text = "37"
            Case Is = 5
                frmMain.labLastUp.Text = "53"
            Case Is = 6
                frmMain.labLastUp.Text = "77"
            Case Is = 7
                frmMain.labLastUp.Text = "108"
            Case Is = 8
                frmMain.labLastUp.Text = "148"
            Case Is = 9
                frmMain.labLastUp.Text = "208"
        End Select
End Sub
''' <summary>
''' Pairs with NowUp_TwoHand by the same one-step offset. For example, index 9 shows 343, the top
''' value for count 10.
''' </summary>
Public Sub Hope_TwoHand()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "5"
            Case Is = 1
                frmMain.labLastUp.Text = "12"
            Case Is = 2
                frmMain.labLastUp.Text = "22"
            Case Is = 3
                frmMain.labLastUp.Text = "38"
            Case Is = 4
                frmMain.labLastUp.Text = "59"
            Case Is = 5
                frmMain.labLastUp.Text = "86"
            Case Is = 6
                frmMain.labLastUp.Text = "126"
            Case Is = 7
                frmMain.labLastUp.Text = "177"
            Case Is = 8
                frmMain.labLastUp.Text = "243"
            Case Is = 9
                frmMain.labLastUp.Text = "343"
        End Select
End Sub
''' <summary>
''' Pairs with NowUp_OneHand by the same one-step offset. For example, index 0 shows 4, the value
''' for count 1.
''' </summary>
Public Sub Hope_OneHand()
    
            Select Case HopeUp
            Case Is = 0
                frmMain.labLastUp.Text = "4"
            Case Is = 1
                frmMain.labLastUp.Text = "10"
            Case Is = 2
                frmMain.labLastUp.Text = "18"
            Case Is = 3
                frmMain.labLastUp.Text = "31"
            Case Is = 4
                frmMain.labLastUp.Text = "48"
            Case Is = 5
                frmMain.labLastUp.Text = "70"
            Case Is = 6
                frmMain.labLastUp.Text = "102"
            Case Is = 7
                frmMain.labLastUp.Text = "143"
            Case Is = 8
                frmMain.labLastUp.Text = "196"
            Case Is = 9
                frmMain.labLastUp.Text = "276"
        End Select
End Sub
End Module
