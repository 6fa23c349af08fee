''' <summary>
''' Module-wide arrays that let other code pick a FrmMain control by number instead of by name.
''' Every element starts as Nothing and only holds a control after its Set...Array Sub has run. Each
''' Sub copies the reference at that moment. If a FrmMain field is still Nothing then, or is later
''' pointed at another control, the array does not follow.
''' </summary>
Module Module3

    ''' <summary>
    ''' Bound 32 gives 33 labels, 0 to 32, all set by SetLabel1Array.
    ''' </summary>
    Public Label1(32) As Label

    ''' <summary>
    ''' Bound 24 gives 25 labels, 0 to 24, all set by SetLabel2Array.
    ''' </summary>
    Public Label2(24) As Label
    ''' <summary>
    ''' The three LabelSimple arrays are filled 1 to 16 only. Element 0 stays Nothing in each.
    ''' </summary>
    Public LabelSimple1(16) As Label
    ''' <summary>
    ''' LabelSimple2 has the same bound and fill range as LabelSimple1, so a loop For i = 1 To
    ''' UBound(LabelSimple2) covers exactly the filled slots, because the bound equals the top index
    ''' written.
    ''' </summary>
    Public LabelSimple2(16) As Label
    ''' <summary>
    ''' Only SetLabelSimple3Array fills this array. The three LabelSimple Subs are independent, so
    ''' running one of them leaves the other two arrays holding only Nothing.
    ''' </summary>
    Public LabelSimple3(16) As Label

    ''' <summary>
    ''' RCD2 is filled from index 0, unlike frmPort through Testbutton2, which are filled from 1 and
    ''' leave element 0 as Nothing.
    ''' </summary>
    Public RCD2(16) As Panel
    ''' <summary>
    ''' The group boxes use the same 1 to 16 range as Feedback, Addres1 to Addres3, Blink,
    ''' BlockDelay, Multi, PulsCode and Testbutton2. None of these arrays has a control at index 0,
    ''' unlike RCD2 and SingleRead.
    ''' </summary>
    Public frmPort(16) As GroupBox
    ''' <summary>
    ''' Feedback(i) and frmPort(i) are filled from FrmMain fields with the same suffix i, so the
    ''' index is the only link between a group box and its picture box. Nothing here checks that
    ''' Feedback_i sits inside frmPort_i.
    ''' </summary>
    Public Feedback(16) As PictureBox
    ''' <summary>
    ''' Extra1A and Extra2A have bound 17 and are filled 1 to 17, while Extra1B stops at 16. Index
    ''' 17 exists only in the two A arrays.
    ''' </summary>
    Public Extra1A(17) As Panel
    ''' <summary>
    ''' Extra1B(17) throws IndexOutOfRangeException, while Extra1A(17) and Extra2A(17) return
    ''' panels. A loop For i = 1 To 17 over all three arrays fails at i = 17 on Extra1B, so it must
    ''' stop at 16 or use each array's own UBound.
    ''' </summary>
    Public Extra1B(16) As Panel
    ''' <summary>
    ''' Extra2A mirrors Extra1A in both bound and fill, so Extra1A(i) and Extra2A(i) are set
    ''' together for every i from 1 to 17.
    ''' </summary>
    Public Extra2A(17) As Panel
    ''' <summary>
    ''' The three Addres arrays share bound 16 and the fill range 1 to 16. Addres1(i), Addres2(i)
    ''' and Addres3(i) exist for the same i, so code that reads the three boxes of one index needs
    ''' no separate range check for each.
    ''' </summary>
    Public Addres1(16) As TextBox
    ''' <summary>
    ''' The element type is TextBox. The FrmMain field Addres2_i must be a TextBox or derive from
    ''' it, so a designer change to another control type has to be matched in this declaration.
    ''' </summary>
    Public Addres2(16) As TextBox
    ''' <summary>
    ''' Only SetAddres3Array fills this array. Until it runs, Addres3(i).Text throws
    ''' NullReferenceException for any i, even when Addres1 and Addres2 are already filled.
    ''' </summary>
    Public Addres3(16) As TextBox
    ''' <summary>
    ''' Blink, BlockDelay, Multi and PulsCode are check boxes filled over the same 1 to 16 range, so
    ''' their Checked values can be read together for each index.
    ''' </summary>
    Public Blink(16) As CheckBox
    ''' <summary>
    ''' BlockDelay has 16 filled slots, while BlockDisplay below has only four. The same index i
    ''' gives a control in both arrays only at 1, 5, 9 and 13.
    ''' </summary>
    Public BlockDelay(16) As CheckBox
    ''' <summary>
    ''' Bound 13 is exactly the highest index SetBlockDisplayArray writes. Adding BlockDisplay_17
    ''' would need the bound raised, or the assignment throws IndexOutOfRangeException.
    ''' </summary>
    Public BlockDisplay(13) As CheckBox
    ''' <summary>
    ''' The bound 15 matches TrainInf, and both Set Subs fill the same odd indices. For i = 1 To 15
    ''' Step 2 visits 1, 3, 5, 7, 9, 11, 13 and 15, which are the eight controls in each array.
    ''' </summary>
    Public DIR(15) As CheckBox 'if studio complain about index then add +1 in definition since old was 2 !
    ''' <summary>
    ''' Bound 15 gives 16 slots, of which SetTrainInfArray fills only the eight odd ones.
    ''' </summary>
    Public TrainInf(15) As CheckBox
    ''' <summary>
    ''' SingleRead and SingleWrite are filled from 0 to 16 (17 buttons), one more than the
    ''' neighbouring per-port arrays that start at 1.
    ''' </summary>
    Public SingleRead(16) As Button
    ''' <summary>
    ''' SingleRead and SingleWrite line up from 0 to 16, so both are set for every i in that range.
    ''' Index 0 is filled here, but frmPort(0) and Addres1(0) are Nothing.
    ''' </summary>
    Public SingleWrite(16) As Button
    ''' <summary>
    ''' Multi is filled from 1 to 16. A loop For i = 0 To 16 over SingleRead and Multi together
    ''' meets Nothing at Multi(0) on its first pass.
    ''' </summary>
    Public Multi(16) As CheckBox
    ''' <summary>
    ''' Bound 24, filled 1 to 24. RCDbox(0) stays Nothing, and indices above 16 exist here but not
    ''' in the 16-port arrays.
    ''' </summary>
    Public RCDbox(24) As TextBox
    ''' <summary>
    ''' PulsCode is filled 1 to 16, like Blink. UBound(PulsCode) is 16, so a loop up to UBound
    ''' reaches every control, but it has to start at 1 to avoid Nothing.
    ''' </summary>
    Public PulsCode(16) As CheckBox
    ''' <summary>
    ''' Testbutton2 (bound 16, filled 1 to 16) and Testbutton (bound 12, filled 5 to 12) are
    ''' separate arrays with different ranges. Testbutton2(13) is a button, while Testbutton(13)
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Public Testbutton2(16) As Button

    ''' <summary>
    ''' Odd-numbered Option arrays have bound 17 (18 buttons, 0 to 17), while even-numbered ones
    ''' have bound 18 (19 buttons, 0 to 18). A shared loop must use each array's own UBound, or
    ''' index 18 throws on the odd ones.
    ''' </summary>
    Public Option1(17) As RadioButton
    ''' <summary>
    ''' Option2 holds one more button than Option1. For i = 0 To UBound(Option2) runs 19 times, for
    ''' i = 0 to 18, and the same i applied to Option1 throws at i = 18.
    ''' </summary>
    Public Option2(18) As RadioButton
    ''' <summary>
    ''' Option3 has the 18-slot shape of Option1. Every odd-numbered Option array from 1 to 15
    ''' shares that shape, so UBound returns 17 for each of them.
    ''' </summary>
    Public Option3(17) As RadioButton
    ''' <summary>
    ''' Option4 has the 19-slot shape of Option2. For every even-numbered array from 2 to 16, UBound
    ''' returns 18.
    ''' </summary>
    Public Option4(18) As RadioButton
    Public Option5(17) As RadioButton
    ''' <summary>
    ''' Nothing in this module groups the radio buttons. Whether checking Option6(i) unchecks
    ''' Option6(j) depends on which container holds each button on FrmMain and on its AutoCheck
    ''' setting, not on the button's place in this array.
    ''' </summary>
    Public Option6(18) As RadioButton
    Public Option7(17) As RadioButton
    Public Option8(18) As RadioButton
    Public Option9(17) As RadioButton
    ''' <summary>
    ''' Option10, like the other even arrays, stores 19 references. Option9 and Option10 together
    ''' hold 18 + 19 = 37 buttons.
    ''' </summary>
    Public Option10(18) As RadioButton
    Public Option11(17) As RadioButton
    Public Option12(18) As RadioButton
    Public Option13(17) As RadioButton
    ''' <summary>
    ''' Option13 has bound 17 and Option14 has bound 18, so any index from 0 to 17 is valid in both.
    ''' Only index 18 belongs to the even array alone.
    ''' </summary>
    Public Option14(18) As RadioButton
    Public Option15(17) As RadioButton
    ''' <summary>
    ''' Option16 is the last of the alternating sixteen. Option17 to Option20 switch to bound 47, so
    ''' code that walks Option1 to Option20 by number meets three different upper bounds: 17, 18 and
    ''' 47.
    ''' </summary>
    Public Option16(18) As RadioButton
    ''' <summary>
    ''' Option17 to Option20 each have bound 47, i.e. 48 buttons from 0 to 47, all filled by their
    ''' Set Subs.
    ''' </summary>
    Public Option17(47) As RadioButton
    ''' <summary>
    ''' Option18 has the same bound as Option17, so For i = 0 To 47 is valid over all four of
    ''' Option17 to Option20 once their Set Subs have run.
    ''' </summary>
    Public Option18(47) As RadioButton
    Public Option19(47) As RadioButton
    ''' <summary>
    ''' An array declared with (47) holds 48 entries, not 47. Index 48 is the first value that
    ''' throws IndexOutOfRangeException on Option20.
    ''' </summary>
    Public Option20(47) As RadioButton

    ''' <summary>
    ''' Bound 177 gives 178 text boxes, txtSV(0) to txtSV(177). SettxtSVArray fills every one, so
    ''' For i = 0 To 177 meets no Nothing.
    ''' </summary>
    Public txtSV(177) As TextBox


    ''' <summary>
    ''' TrainAdres and MPdata are filled 1 to 16, but MPckMask and MPckData are filled 0 to 16. The
    ''' same index does not give a control in all four.
    ''' </summary>
    Public TrainAdres(16) As TextBox
    ''' <summary>
    ''' Mask and Data have bound 3, four text boxes each, 0 to 3, all filled.
    ''' </summary>
    Public Mask(3) As TextBox
    ''' <summary>
    ''' MPdata(i) for i from 1 to 16 pairs with TrainAdres(i). MPdata(0) is Nothing while
    ''' MPckData(0) is set, so a loop from 0 that reads both arrays must skip MPdata at 0.
    ''' </summary>
    Public MPdata(16) As TextBox
    ''' <summary>
    ''' Data and Mask are separate four-slot arrays, and both are set for i from 0 to 3. Data(4)
    ''' throws IndexOutOfRangeException, although MPckData(4) is a control.
    ''' </summary>
    Public Data(3) As TextBox
    ''' <summary>
    ''' MPckMask and MPckData have the same bound and the same fill range, 0 to 16. After both Set
    ''' Subs run, any i that is valid for one is valid and non-Nothing for the other.
    ''' </summary>
    Public MPckMask(16) As CheckBox
    ''' <summary>
    ''' Bound 16 gives 17 check boxes. UBound(MPckData) returns 16, and MPckData(16) is the last
    ''' element.
    ''' </summary>
    Public MPckData(16) As CheckBox
    ''' <summary>
    ''' Testbutton, VScroll2, VScroll3 and VScroll4 share bound 12, and their Set Subs fill the same
    ''' indices 5 to 12. Index n is valid in all four or in none.
    ''' </summary>
    Public Testbutton(12) As Button
    ''' <summary>
    ''' For i = 5 To 12 visits the eight slots that VScroll2 shares with Testbutton. For i = 0 To 12
    ''' meets Nothing for i = 0 to 4 in all four bound-12 arrays.
    ''' </summary>
    Public VScroll2(12) As VScrollBar
    ''' <summary>
    ''' Each element is a reference to the VScrollBar on FrmMain, not a copy, so setting
    ''' VScroll3(i).Value changes that form control directly.
    ''' </summary>
    Public VScroll3(12) As VScrollBar
    ''' <summary>
    ''' Only SetVScroll4Array fills this array. The Subs for the four bound-12 arrays are
    ''' independent, so calling SetVScroll2Array does not fill VScroll4.
    ''' </summary>
    Public VScroll4(12) As VScrollBar

    ''' <summary>
    ''' SlotOnDisplay and TrainNummer are filled from 0 to 32. SlotActivity, TakeTrainNr,
    ''' ClearTrainNr and SlotSelect are filled only from 1, so slot 0 exists in the first two alone.
    ''' </summary>
    Public SlotOnDisplay(32) As RadioButton
    ''' <summary>
    ''' SlotActivity holds PictureBox elements filled 1 to 32. For i = 0 To 32, which is valid for
    ''' SlotOnDisplay and TrainNummer, reaches Nothing at SlotActivity(0).
    ''' </summary>
    Public SlotActivity(32) As PictureBox
    ''' <summary>
    ''' TrainNummer is a 33-slot TextBox array filled from 0, the same range as SlotOnDisplay, so
    ''' slot 0 has both a radio button and a text box.
    ''' </summary>
    Public TrainNummer(32) As TextBox
    ''' <summary>
    ''' TakeTrainNr, ClearTrainNr and SlotSelect are Button arrays with the same fill range, so any
    ''' i from 1 to 32 gives a button in all three.
    ''' </summary>
    Public TakeTrainNr(32) As Button
    ''' <summary>
    ''' Bound 32 gives 33 slots, of which 32 are filled. UBound(ClearTrainNr) is 32, while its
    ''' Length is 33.
    ''' </summary>
    Public ClearTrainNr(32) As Button
    Public SpeedSlider(32) As HScrollBar
    Public SlotSelect(32) As Button

    ''' <summary>
    ''' Fills all 33 slots, 0 to 32. Running it again rewrites the same references.
    ''' </summary>
    Public Sub SetLabel1Array()
        ' Each assignment copies FrmMain.Label1_i into Label1(i) with the same number, so
        ' Label1(7) is FrmMain.Label1_7. The array adds no ordering beyond that suffix.
        Label1(0) = FrmMain.Label1_0
        Label1(1) = FrmMain.Label1_1
        Label1(2) = FrmMain.Label1_2
        Label1(3) = FrmMain.Label1_3
        Label1(4) = FrmMain.Label1_4
        Label1(5) = FrmMain.Label1_5
        Label1(6) = FrmMain.Label1_6
        Label1(7) = FrmMain.Label1_7
        Label1(8) = FrmMain.Label1_8
        Label1(9) = FrmMain.Label1_9
        Label1(10) = FrmMain.Label1_10
        Label1(11) = FrmMain.Label1_11
        Label1(12) = FrmMain.Label1_12
        Label1(13) = FrmMain.Label1_13
        Label1(14) = FrmMain.Label1_14
        Label1(15) = FrmMain.Label1_15
        Label1(16) = FrmMain.Label1_16
        ' Label1 alone reaches past index 24. Label2 stops at 24 and the LabelSimple arrays stop
        ' at 16, so Label1(25) to Label1(32) share their index with no other label array.
        Label1(17) = FrmMain.Label1_17
        Label1(18) = FrmMain.Label1_18
        Label1(19) = FrmMain.Label1_19
        Label1(20) = FrmMain.Label1_20
        Label1(21) = FrmMain.Label1_21
        Label1(22) = FrmMain.Label1_22
        Label1(23) = FrmMain.Label1_23
        Label1(24) = FrmMain.Label1_24
        Label1(25) = FrmMain.Label1_25
        Label1(26) = FrmMain.Label1_26
        Label1(27) = FrmMain.Label1_27
        Label1(28) = FrmMain.Label1_28
        Label1(29) = FrmMain.Label1_29
        Label1(30) = FrmMain.Label1_30
        Label1(31) = FrmMain.Label1_31
        ' This assignment writes index 32, the bound of Label1. A Label1_33 on the form would need
        ' both a larger bound and another assignment, or Label1(33) throws
        ' IndexOutOfRangeException.
        Label1(32) = FrmMain.Label1_32
    End Sub


    ''' <summary>
    ''' Fills all 25 slots, 0 to 24.
    ''' </summary>
    Public Sub SetLabel2Array()
        ' Label2(i) is FrmMain.Label2_i. Label1 shares the indices 0 to 24, but each array points
        ' at its own set of labels.
        Label2(0) = FrmMain.Label2_0
        Label2(1) = FrmMain.Label2_1
        Label2(2) = FrmMain.Label2_2
        Label2(3) = FrmMain.Label2_3
        Label2(4) = FrmMain.Label2_4
        Label2(5) = FrmMain.Label2_5
        Label2(6) = FrmMain.Label2_6
        Label2(7) = FrmMain.Label2_7
        Label2(8) = FrmMain.Label2_8
        Label2(9) = FrmMain.Label2_9
        Label2(10) = FrmMain.Label2_10
        Label2(11) = FrmMain.Label2_11
        Label2(12) = FrmMain.Label2_12
        Label2(13) = FrmMain.Label2_13
        Label2(14) = FrmMain.Label2_14
        Label2(15) = FrmMain.Label2_15
        Label2(16) = FrmMain.Label2_16
        Label2(17) = FrmMain.Label2_17
        Label2(18) = FrmMain.Label2_18
        Label2(19) = FrmMain.Label2_19
        Label2(20) = FrmMain.Label2_20
        Label2(21) = FrmMain.Label2_21
        Label2(22) = FrmMain.Label2_22
        Label2(23) = FrmMain.Label2_23
        ' Index 24 is the bound of Label2. For i = 0 To UBound(Label2) runs 25 times and meets no
        ' Nothing once this Sub has run.
        Label2(24) = FrmMain.Label2_24
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. LabelSimple1(0) is never assigned.
    ''' </summary>
    Public Sub SetLabelSimple1Array()
        ' The Sub writes 16 references in ascending order and reads no array element, so calling
        ' it twice has the same effect as calling it once.
        LabelSimple1(1) = FrmMain.LabelSimple1_1
        LabelSimple1(2) = FrmMain.LabelSimple1_2
        LabelSimple1(3) = FrmMain.LabelSimple1_3
        LabelSimple1(4) = FrmMain.LabelSimple1_4
        LabelSimple1(5) = FrmMain.LabelSimple1_5
        LabelSimple1(6) = FrmMain.LabelSimple1_6
        LabelSimple1(7) = FrmMain.LabelSimple1_7
        LabelSimple1(8) = FrmMain.LabelSimple1_8
        LabelSimple1(9) = FrmMain.LabelSimple1_9
        LabelSimple1(10) = FrmMain.LabelSimple1_10
        LabelSimple1(11) = FrmMain.LabelSimple1_11
        LabelSimple1(12) = FrmMain.LabelSimple1_12
        LabelSimple1(13) = FrmMain.LabelSimple1_13
        LabelSimple1(14) = FrmMain.LabelSimple1_14
        LabelSimple1(15) = FrmMain.LabelSimple1_15
        LabelSimple1(16) = FrmMain.LabelSimple1_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. LabelSimple2(0) is never assigned.
    ''' </summary>
    Public Sub SetLabelSimple2Array()
        ' SetLabelSimple2Array does not depend on SetLabelSimple1Array having run, because each
        ' Set Sub writes only its own array.
        LabelSimple2(1) = FrmMain.LabelSimple2_1
        LabelSimple2(2) = FrmMain.LabelSimple2_2
        LabelSimple2(3) = FrmMain.LabelSimple2_3
        LabelSimple2(4) = FrmMain.LabelSimple2_4
        LabelSimple2(5) = FrmMain.LabelSimple2_5
        LabelSimple2(6) = FrmMain.LabelSimple2_6
        LabelSimple2(7) = FrmMain.LabelSimple2_7
        LabelSimple2(8) = FrmMain.LabelSimple2_8
        LabelSimple2(9) = FrmMain.LabelSimple2_9
        LabelSimple2(10) = FrmMain.LabelSimple2_10
        LabelSimple2(11) = FrmMain.LabelSimple2_11
        LabelSimple2(12) = FrmMain.LabelSimple2_12
        LabelSimple2(13) = FrmMain.LabelSimple2_13
        LabelSimple2(14) = FrmMain.LabelSimple2_14
        LabelSimple2(15) = FrmMain.LabelSimple2_15
        LabelSimple2(16) = FrmMain.LabelSimple2_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. LabelSimple3(0) is never assigned.
    ''' </summary>
    Public Sub SetLabelSimple3Array()
        ' After these sixteen assignments, LabelSimple3(i).Text can be set in a loop For i = 1 To
        ' 16.
        LabelSimple3(1) = FrmMain.LabelSimple3_1
        LabelSimple3(2) = FrmMain.LabelSimple3_2
        LabelSimple3(3) = FrmMain.LabelSimple3_3
        LabelSimple3(4) = FrmMain.LabelSimple3_4
        LabelSimple3(5) = FrmMain.LabelSimple3_5
        LabelSimple3(6) = FrmMain.LabelSimple3_6
        LabelSimple3(7) = FrmMain.LabelSimple3_7
        LabelSimple3(8) = FrmMain.LabelSimple3_8
        LabelSimple3(9) = FrmMain.LabelSimple3_9
        LabelSimple3(10) = FrmMain.LabelSimple3_10
        LabelSimple3(11) = FrmMain.LabelSimple3_11
        LabelSimple3(12) = FrmMain.LabelSimple3_12
        LabelSimple3(13) = FrmMain.LabelSimple3_13
        LabelSimple3(14) = FrmMain.LabelSimple3_14
        LabelSimple3(15) = FrmMain.LabelSimple3_15
        LabelSimple3(16) = FrmMain.LabelSimple3_16
    End Sub


    ''' <summary>
    ''' Fills all 17 slots, 0 to 16.
    ''' </summary>
    Public Sub SetRCD2Array()
        ' RCD2 is a Panel array filled from 0, so RCD2(0) refers to FrmMain.RCD2_0. RCDbox, the
        ' TextBox array with a similar name, leaves slot 0 empty and runs to 24 instead.
        RCD2(0) = FrmMain.RCD2_0
        RCD2(1) = FrmMain.RCD2_1
        RCD2(2) = FrmMain.RCD2_2
        RCD2(3) = FrmMain.RCD2_3
        RCD2(4) = FrmMain.RCD2_4
        RCD2(5) = FrmMain.RCD2_5
        RCD2(6) = FrmMain.RCD2_6
        RCD2(7) = FrmMain.RCD2_7
        RCD2(8) = FrmMain.RCD2_8
        RCD2(9) = FrmMain.RCD2_9
        RCD2(10) = FrmMain.RCD2_10
        RCD2(11) = FrmMain.RCD2_11
        RCD2(12) = FrmMain.RCD2_12
        RCD2(13) = FrmMain.RCD2_13
        RCD2(14) = FrmMain.RCD2_14
        RCD2(15) = FrmMain.RCD2_15
        ' Index 16 is the top of RCD2, so RCD2(i) throws for any i above 16. RCDbox(17) to
        ' RCDbox(24) have no RCD2 element at the same index.
        RCD2(16) = FrmMain.RCD2_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. frmPort(0) stays Nothing.
    ''' </summary>
    Public Sub SetfrmPortArray()
        ' frmPort(i) comes from FrmMain.frmPort_i, so the i-th group box is the one whose form
        ' field name ends in _i.
        frmPort(1) = FrmMain.frmPort_1
        frmPort(2) = FrmMain.frmPort_2
        frmPort(3) = FrmMain.frmPort_3
        frmPort(4) = FrmMain.frmPort_4
        frmPort(5) = FrmMain.frmPort_5
        frmPort(6) = FrmMain.frmPort_6
        frmPort(7) = FrmMain.frmPort_7
        frmPort(8) = FrmMain.frmPort_8
        frmPort(9) = FrmMain.frmPort_9
        frmPort(10) = FrmMain.frmPort_10
        frmPort(11) = FrmMain.frmPort_11
        frmPort(12) = FrmMain.frmPort_12
        frmPort(13) = FrmMain.frmPort_13
        frmPort(14) = FrmMain.frmPort_14
        frmPort(15) = FrmMain.frmPort_15
        frmPort(16) = FrmMain.frmPort_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. Feedback(0) stays Nothing.
    ''' </summary>
    Public Sub SetFeedbackArray()
        ' The stored element is the same object as FrmMain.Feedback_i, so setting
        ' Feedback(i).Image or BackColor through this array changes the picture box on the form.
        Feedback(1) = FrmMain.Feedback_1
        Feedback(2) = FrmMain.Feedback_2
        Feedback(3) = FrmMain.Feedback_3
        Feedback(4) = FrmMain.Feedback_4
        Feedback(5) = FrmMain.Feedback_5
        Feedback(6) = FrmMain.Feedback_6
        Feedback(7) = FrmMain.Feedback_7
        Feedback(8) = FrmMain.Feedback_8
        Feedback(9) = FrmMain.Feedback_9
        Feedback(10) = FrmMain.Feedback_10
        Feedback(11) = FrmMain.Feedback_11
        Feedback(12) = FrmMain.Feedback_12
        Feedback(13) = FrmMain.Feedback_13
        Feedback(14) = FrmMain.Feedback_14
        Feedback(15) = FrmMain.Feedback_15
        Feedback(16) = FrmMain.Feedback_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 17, one more than Extra1B. Extra1A(0) stays Nothing.
    ''' </summary>
    Public Sub SetExtra1AArray()
        ' Extra1A(1) to Extra1A(16) pair with Extra1B(1) to Extra1B(16). The pairing ends there,
        ' because Extra1A_17 has no Extra1B counterpart.
        Extra1A(1) = FrmMain.Extra1A_1
        Extra1A(2) = FrmMain.Extra1A_2
        Extra1A(3) = FrmMain.Extra1A_3
        Extra1A(4) = FrmMain.Extra1A_4
        Extra1A(5) = FrmMain.Extra1A_5
        Extra1A(6) = FrmMain.Extra1A_6
        Extra1A(7) = FrmMain.Extra1A_7
        Extra1A(8) = FrmMain.Extra1A_8
        Extra1A(9) = FrmMain.Extra1A_9
        Extra1A(10) = FrmMain.Extra1A_10
        Extra1A(11) = FrmMain.Extra1A_11
        Extra1A(12) = FrmMain.Extra1A_12
        Extra1A(13) = FrmMain.Extra1A_13
        Extra1A(14) = FrmMain.Extra1A_14
        Extra1A(15) = FrmMain.Extra1A_15
        Extra1A(16) = FrmMain.Extra1A_16
        ' Index 17 is the bound of Extra1A. It is the only index in this Sub that Extra1B has no
        ' slot for.
        Extra1A(17) = FrmMain.Extra1A_17
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. There is no Extra1B(17), unlike Extra1A and Extra2A.
    ''' </summary>
    Public Sub SetExtra1BArray()
        ' Extra1B holds sixteen Panel references, the same count as frmPort, and a loop For i = 1
        ' To 16 reaches every filled slot.
        Extra1B(1) = FrmMain.Extra1B_1
        Extra1B(2) = FrmMain.Extra1B_2
        Extra1B(3) = FrmMain.Extra1B_3
        Extra1B(4) = FrmMain.Extra1B_4
        Extra1B(5) = FrmMain.Extra1B_5
        Extra1B(6) = FrmMain.Extra1B_6
        Extra1B(7) = FrmMain.Extra1B_7
        Extra1B(8) = FrmMain.Extra1B_8
        Extra1B(9) = FrmMain.Extra1B_9
        Extra1B(10) = FrmMain.Extra1B_10
        Extra1B(11) = FrmMain.Extra1B_11
        Extra1B(12) = FrmMain.Extra1B_12
        Extra1B(13) = FrmMain.Extra1B_13
        Extra1B(14) = FrmMain.Extra1B_14
        Extra1B(15) = FrmMain.Extra1B_15
        Extra1B(16) = FrmMain.Extra1B_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 17, matching Extra1A. Extra2A(0) stays Nothing.
    ''' </summary>
    Public Sub SetExtra2AArray()
        ' This Sub writes the same indices as SetExtra1AArray, so Extra1A(i) and Extra2A(i) exist
        ' together for each i in that range.
        Extra2A(1) = FrmMain.Extra2A_1
        Extra2A(2) = FrmMain.Extra2A_2
        Extra2A(3) = FrmMain.Extra2A_3
        Extra2A(4) = FrmMain.Extra2A_4
        Extra2A(5) = FrmMain.Extra2A_5
        Extra2A(6) = FrmMain.Extra2A_6
        Extra2A(7) = FrmMain.Extra2A_7
        Extra2A(8) = FrmMain.Extra2A_8
        Extra2A(9) = FrmMain.Extra2A_9
        Extra2A(10) = FrmMain.Extra2A_10
        Extra2A(11) = FrmMain.Extra2A_11
        Extra2A(12) = FrmMain.Extra2A_12
        Extra2A(13) = FrmMain.Extra2A_13
        Extra2A(14) = FrmMain.Extra2A_14
        Extra2A(15) = FrmMain.Extra2A_15
        Extra2A(16) = FrmMain.Extra2A_16
        ' Extra2A(17) is the last slot. Extra2A has no element 18, so a loop For i = 1 To 18
        ' throws at i = 18.
        Extra2A(17) = FrmMain.Extra2A_17
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. Addres1(0) stays Nothing.
    ''' </summary>
    Public Sub SetAddres1Array()
        ' Three separate Subs fill Addres1(i), Addres2(i) and Addres3(i) for the same i. All three
        ' must run before code reads the three boxes of one index together.
        Addres1(1) = FrmMain.Addres1_1
        Addres1(2) = FrmMain.Addres1_2
        Addres1(3) = FrmMain.Addres1_3
        Addres1(4) = FrmMain.Addres1_4
        Addres1(5) = FrmMain.Addres1_5
        Addres1(6) = FrmMain.Addres1_6
        Addres1(7) = FrmMain.Addres1_7
        Addres1(8) = FrmMain.Addres1_8
        Addres1(9) = FrmMain.Addres1_9
        Addres1(10) = FrmMain.Addres1_10
        Addres1(11) = FrmMain.Addres1_11
        Addres1(12) = FrmMain.Addres1_12
        Addres1(13) = FrmMain.Addres1_13
        Addres1(14) = FrmMain.Addres1_14
        Addres1(15) = FrmMain.Addres1_15
        Addres1(16) = FrmMain.Addres1_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. Addres2(0) stays Nothing.
    ''' </summary>
    Public Sub SetAddres2Array()
        ' This Sub writes the same 1 to 16 range as SetAddres1Array. The two Subs can run in
        ' either order, since neither reads the other's array.
        Addres2(1) = FrmMain.Addres2_1
        Addres2(2) = FrmMain.Addres2_2
        Addres2(3) = FrmMain.Addres2_3
        Addres2(4) = FrmMain.Addres2_4
        Addres2(5) = FrmMain.Addres2_5
        Addres2(6) = FrmMain.Addres2_6
        Addres2(7) = FrmMain.Addres2_7
        Addres2(8) = FrmMain.Addres2_8
        Addres2(9) = FrmMain.Addres2_9
        Addres2(10) = FrmMain.Addres2_10
        Addres2(11) = FrmMain.Addres2_11
        Addres2(12) = FrmMain.Addres2_12
        Addres2(13) = FrmMain.Addres2_13
        Addres2(14) = FrmMain.Addres2_14
        Addres2(15) = FrmMain.Addres2_15
        Addres2(16) = FrmMain.Addres2_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. Addres3(0) stays Nothing.
    ''' </summary>
    Public Sub SetAddres3Array()
        ' Addres3(16) is the highest slot written, and UBound(Addres3) is also 16.
        Addres3(1) = FrmMain.Addres3_1
        Addres3(2) = FrmMain.Addres3_2
        Addres3(3) = FrmMain.Addres3_3
        Addres3(4) = FrmMain.Addres3_4
        Addres3(5) = FrmMain.Addres3_5
        Addres3(6) = FrmMain.Addres3_6
        Addres3(7) = FrmMain.Addres3_7
        Addres3(8) = FrmMain.Addres3_8
        Addres3(9) = FrmMain.Addres3_9
        Addres3(10) = FrmMain.Addres3_10
        Addres3(11) = FrmMain.Addres3_11
        Addres3(12) = FrmMain.Addres3_12
        Addres3(13) = FrmMain.Addres3_13
        Addres3(14) = FrmMain.Addres3_14
        Addres3(15) = FrmMain.Addres3_15
        Addres3(16) = FrmMain.Addres3_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. Blink(0) stays Nothing.
    ''' </summary>
    Public Sub SetBlinkArray()
        ' Blink(i).Checked reads FrmMain.Blink_i through the stored reference, so it always
        ' reflects the control's current state. No value is cached in this module.
        Blink(1) = FrmMain.Blink_1
        Blink(2) = FrmMain.Blink_2
        Blink(3) = FrmMain.Blink_3
        Blink(4) = FrmMain.Blink_4
        Blink(5) = FrmMain.Blink_5
        Blink(6) = FrmMain.Blink_6
        Blink(7) = FrmMain.Blink_7
        Blink(8) = FrmMain.Blink_8
        Blink(9) = FrmMain.Blink_9
        Blink(10) = FrmMain.Blink_10
        Blink(11) = FrmMain.Blink_11
        Blink(12) = FrmMain.Blink_12
        Blink(13) = FrmMain.Blink_13
        Blink(14) = FrmMain.Blink_14
        Blink(15) = FrmMain.Blink_15
        Blink(16) = FrmMain.Blink_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. BlockDelay(0) stays Nothing.
    ''' </summary>
    Public Sub SetBlockDelayArray()
        ' BlockDelay is filled at every index from 1 to 16, while SetBlockDisplayArray sets only
        ' four. A loop that uses one index for both arrays must test BlockDisplay for Nothing.
        BlockDelay(1) = FrmMain.BlockDelay_1
        BlockDelay(2) = FrmMain.BlockDelay_2
        BlockDelay(3) = FrmMain.BlockDelay_3
        BlockDelay(4) = FrmMain.BlockDelay_4
        BlockDelay(5) = FrmMain.BlockDelay_5
        BlockDelay(6) = FrmMain.BlockDelay_6
        BlockDelay(7) = FrmMain.BlockDelay_7
        BlockDelay(8) = FrmMain.BlockDelay_8
        BlockDelay(9) = FrmMain.BlockDelay_9
        BlockDelay(10) = FrmMain.BlockDelay_10
        BlockDelay(11) = FrmMain.BlockDelay_11
        BlockDelay(12) = FrmMain.BlockDelay_12
        BlockDelay(13) = FrmMain.BlockDelay_13
        BlockDelay(14) = FrmMain.BlockDelay_14
        BlockDelay(15) = FrmMain.BlockDelay_15
        BlockDelay(16) = FrmMain.BlockDelay_16
    End Sub


    ''' <summary>
    ''' Only indices 1, 5, 9 and 13 are set, one every fourth. Every other slot, including 0, stays
    ''' Nothing, so code must step by 4 or test for Nothing before using an element.
    ''' </summary>
    Public Sub SetBlockDisplayArray()
        ' For i = 1 To 13 Step 4 gives i = 1, 5, 9 and 13, which are exactly the four assignments
        ' here. For i = 1 To 13 without a step meets Nothing at i = 2.
        BlockDisplay(1) = FrmMain.BlockDisplay_1
        BlockDisplay(5) = FrmMain.BlockDisplay_5
        BlockDisplay(9) = FrmMain.BlockDisplay_9
        ' Index 13 is both the last index written and the bound. UBound(BlockDisplay) is 13 and
        ' its Length is 14, of which 10 slots stay Nothing.
        BlockDisplay(13) = FrmMain.BlockDisplay_13
    End Sub


    ''' <summary>
    ''' Only the odd indices 1 to 15 are set. DIR(0) and every even index stay Nothing, so a loop
    ''' over DIR must step by 2 or test each element.
    ''' </summary>
    Public Sub SetDIRArray()
        ' DIR(i) and TrainInf(i) receive the same eight odd indices, so for every i from 0 to 15
        ' they are either both set or both Nothing once both Subs have run.
        DIR(1) = FrmMain.DIR_1 'if studio complain about index then add +1 in definition since old was 2 !
        DIR(3) = FrmMain.DIR_3
        DIR(5) = FrmMain.DIR_5
        DIR(7) = FrmMain.DIR_7
        DIR(9) = FrmMain.DIR_9
        DIR(11) = FrmMain.DIR_11
        DIR(13) = FrmMain.DIR_13
        ' DIR(15) is the top slot and the bound. DIR(16) throws IndexOutOfRangeException, while
        ' DIR(14) returns Nothing.
        DIR(15) = FrmMain.DIR_15
    End Sub


    ''' <summary>
    ''' Same odd-only pattern as SetDIRArray: TrainInf(1), (3) through (15) are set, and all even
    ''' indices and 0 stay Nothing.
    ''' </summary>
    Public Sub SetTrainInfArray()
        ' For any i from 0 to 15, the test i Mod 2 = 1 picks out exactly the slots this Sub fills.
        TrainInf(1) = FrmMain.TrainInf_1
        TrainInf(3) = FrmMain.TrainInf_3
        TrainInf(5) = FrmMain.TrainInf_5
        TrainInf(7) = FrmMain.TrainInf_7
        TrainInf(9) = FrmMain.TrainInf_9
        TrainInf(11) = FrmMain.TrainInf_11
        TrainInf(13) = FrmMain.TrainInf_13
        ' TrainInf(15) ends the list. With bound 15, TrainInf has 16 slots: 8 set and 8 Nothing.
        TrainInf(15) = FrmMain.TrainInf_15
    End Sub


    ''' <summary>
    ''' Fills all 17 slots, 0 to 16, including index 0 that most per-port arrays leave empty.
    ''' </summary>
    Public Sub SetSingleReadArray()
        ' SingleRead(0) is FrmMain.SingleRead_0. SingleRead and SingleWrite are the only Button
        ' arrays in this module that are filled from 0.
        SingleRead(0) = FrmMain.SingleRead_0
        SingleRead(1) = FrmMain.SingleRead_1
        SingleRead(2) = FrmMain.SingleRead_2
        SingleRead(3) = FrmMain.SingleRead_3
        SingleRead(4) = FrmMain.SingleRead_4
        SingleRead(5) = FrmMain.SingleRead_5
        SingleRead(6) = FrmMain.SingleRead_6
        SingleRead(7) = FrmMain.SingleRead_7
        SingleRead(8) = FrmMain.SingleRead_8
        SingleRead(9) = FrmMain.SingleRead_9
        SingleRead(10) = FrmMain.SingleRead_10
        SingleRead(11) = FrmMain.SingleRead_11
        SingleRead(12) = FrmMain.SingleRead_12
        SingleRead(13) = FrmMain.SingleRead_13
        SingleRead(14) = FrmMain.SingleRead_14
        SingleRead(15) = FrmMain.SingleRead_15
        ' SingleRead(16) is the last element and the bound. For i = 0 To 16 runs 17 times and
        ' meets a button each time.
        SingleRead(16) = FrmMain.SingleRead_16
    End Sub


    ''' <summary>
    ''' Fills all 17 slots, 0 to 16, matching SetSingleReadArray.
    ''' </summary>
    Public Sub SetSingleWriteArray()
        ' SingleRead(i) and SingleWrite(i) share an index for all 17 values once both Subs have
        ' run.
        SingleWrite(0) = FrmMain.SingleWrite_0
        SingleWrite(1) = FrmMain.SingleWrite_1
        SingleWrite(2) = FrmMain.SingleWrite_2
        SingleWrite(3) = FrmMain.SingleWrite_3
        SingleWrite(4) = FrmMain.SingleWrite_4
        SingleWrite(5) = FrmMain.SingleWrite_5
        SingleWrite(6) = FrmMain.SingleWrite_6
        SingleWrite(7) = FrmMain.SingleWrite_7
        SingleWrite(8) = FrmMain.SingleWrite_8
        SingleWrite(9) = FrmMain.SingleWrite_9
        SingleWrite(10) = FrmMain.SingleWrite_10
        SingleWrite(11) = FrmMain.SingleWrite_11
        SingleWrite(12) = FrmMain.SingleWrite_12
        SingleWrite(13) = FrmMain.SingleWrite_13
        SingleWrite(14) = FrmMain.SingleWrite_14
        SingleWrite(15) = FrmMain.SingleWrite_15
        SingleWrite(16) = FrmMain.SingleWrite_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. Multi(0) stays Nothing.
    ''' </summary>
    Public Sub SetMultiArray()
        ' Multi(i).Checked can be read for i from 1 to 16. Multi(0) is never written, even though
        ' SingleRead(0) and SingleWrite(0) are.
        Multi(1) = FrmMain.Multi_1
        Multi(2) = FrmMain.Multi_2
        Multi(3) = FrmMain.Multi_3
        Multi(4) = FrmMain.Multi_4
        Multi(5) = FrmMain.Multi_5
        Multi(6) = FrmMain.Multi_6
        Multi(7) = FrmMain.Multi_7
        Multi(8) = FrmMain.Multi_8
        Multi(9) = FrmMain.Multi_9
        Multi(10) = FrmMain.Multi_10
        Multi(11) = FrmMain.Multi_11
        Multi(12) = FrmMain.Multi_12
        Multi(13) = FrmMain.Multi_13
        Multi(14) = FrmMain.Multi_14
        Multi(15) = FrmMain.Multi_15
        Multi(16) = FrmMain.Multi_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 24. RCDbox(0) stays Nothing.
    ''' </summary>
    Public Sub SetRCDboxArray()
        ' RCDbox is the longest of the TextBox arrays that start at 1. It gets 24 assignments,
        ' against 16 each for Addres1 to Addres3, TrainAdres and MPdata.
        RCDbox(1) = FrmMain.RCDbox_1
        RCDbox(2) = FrmMain.RCDbox_2
        RCDbox(3) = FrmMain.RCDbox_3
        RCDbox(4) = FrmMain.RCDbox_4
        RCDbox(5) = FrmMain.RCDbox_5
        RCDbox(6) = FrmMain.RCDbox_6
        RCDbox(7) = FrmMain.RCDbox_7
        RCDbox(8) = FrmMain.RCDbox_8
        RCDbox(9) = FrmMain.RCDbox_9
        RCDbox(10) = FrmMain.RCDbox_10
        RCDbox(11) = FrmMain.RCDbox_11
        RCDbox(12) = FrmMain.RCDbox_12
        RCDbox(13) = FrmMain.RCDbox_13
        RCDbox(14) = FrmMain.RCDbox_14
        RCDbox(15) = FrmMain.RCDbox_15
        RCDbox(16) = FrmMain.RCDbox_16
        ' The assignments from here to the end fill the 24 - 16 = 8 slots past index 16. Loops
        ' reach them only when they run to UBound(RCDbox) rather than to 16.
        RCDbox(17) = FrmMain.RCDbox_17
        RCDbox(18) = FrmMain.RCDbox_18
        RCDbox(19) = FrmMain.RCDbox_19
        RCDbox(20) = FrmMain.RCDbox_20
        RCDbox(21) = FrmMain.RCDbox_21
        RCDbox(22) = FrmMain.RCDbox_22
        RCDbox(23) = FrmMain.RCDbox_23
        RCDbox(24) = FrmMain.RCDbox_24
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. PulsCode(0) stays Nothing.
    ''' </summary>
    Public Sub SetPulsCodeArray()
        ' Nothing here clears an element. A second call rewrites each slot with whatever
        ' FrmMain.PulsCode_i holds at that moment.
        PulsCode(1) = FrmMain.PulsCode_1
        PulsCode(2) = FrmMain.PulsCode_2
        PulsCode(3) = FrmMain.PulsCode_3
        PulsCode(4) = FrmMain.PulsCode_4
        PulsCode(5) = FrmMain.PulsCode_5
        PulsCode(6) = FrmMain.PulsCode_6
        PulsCode(7) = FrmMain.PulsCode_7
        PulsCode(8) = FrmMain.PulsCode_8
        PulsCode(9) = FrmMain.PulsCode_9
        PulsCode(10) = FrmMain.PulsCode_10
        PulsCode(11) = FrmMain.PulsCode_11
        PulsCode(12) = FrmMain.PulsCode_12
        PulsCode(13) = FrmMain.PulsCode_13
        PulsCode(14) = FrmMain.PulsCode_14
        PulsCode(15) = FrmMain.PulsCode_15
        PulsCode(16) = FrmMain.PulsCode_16
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. Testbutton2(0) stays Nothing.
    ''' </summary>
    Public Sub SetTestbutton2Array()
        ' Testbutton2(i) is FrmMain.Testbutton2_i. These buttons are a different set from
        ' Testbutton_5 to Testbutton_12, which go into Testbutton.
        Testbutton2(1) = FrmMain.Testbutton2_1
        Testbutton2(2) = FrmMain.Testbutton2_2
        Testbutton2(3) = FrmMain.Testbutton2_3
        Testbutton2(4) = FrmMain.Testbutton2_4
        Testbutton2(5) = FrmMain.Testbutton2_5
        Testbutton2(6) = FrmMain.Testbutton2_6
        Testbutton2(7) = FrmMain.Testbutton2_7
        Testbutton2(8) = FrmMain.Testbutton2_8
        Testbutton2(9) = FrmMain.Testbutton2_9
        Testbutton2(10) = FrmMain.Testbutton2_10
        Testbutton2(11) = FrmMain.Testbutton2_11
        Testbutton2(12) = FrmMain.Testbutton2_12
        Testbutton2(13) = FrmMain.Testbutton2_13
        Testbutton2(14) = FrmMain.Testbutton2_14
        Testbutton2(15) = FrmMain.Testbutton2_15
        Testbutton2(16) = FrmMain.Testbutton2_16
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption1Array()
        ' Option1(i) holds FrmMain.Option1_i. Because every slot up to UBound(Option1) is filled,
        ' the checked button's index can be found by testing Option1(i).Checked for i = 0 To
        ' UBound(Option1) without a Nothing check.
        Option1(0) = FrmMain.Option1_0
        Option1(1) = FrmMain.Option1_1
        Option1(2) = FrmMain.Option1_2
        Option1(3) = FrmMain.Option1_3
        Option1(4) = FrmMain.Option1_4
        Option1(5) = FrmMain.Option1_5
        Option1(6) = FrmMain.Option1_6
        Option1(7) = FrmMain.Option1_7
        Option1(8) = FrmMain.Option1_8
        Option1(9) = FrmMain.Option1_9
        Option1(10) = FrmMain.Option1_10
        Option1(11) = FrmMain.Option1_11
        Option1(12) = FrmMain.Option1_12
        Option1(13) = FrmMain.Option1_13
        Option1(14) = FrmMain.Option1_14
        Option1(15) = FrmMain.Option1_15
        Option1(16) = FrmMain.Option1_16
        ' Option1(17) is the last element. Option1(18) does not exist, while Option2(18) does.
        Option1(17) = FrmMain.Option1_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots, one more than SetOption1Array.
    ''' </summary>
    Public Sub SetOption2Array()
        ' The assignments for 0 to 17 mirror SetOption1Array, and the assignment for index 18 is
        ' the extra one that only the even-numbered arrays have.
        Option2(0) = FrmMain.Option2_0
        Option2(1) = FrmMain.Option2_1
        Option2(2) = FrmMain.Option2_2
        Option2(3) = FrmMain.Option2_3
        Option2(4) = FrmMain.Option2_4
        Option2(5) = FrmMain.Option2_5
        Option2(6) = FrmMain.Option2_6
        Option2(7) = FrmMain.Option2_7
        Option2(8) = FrmMain.Option2_8
        Option2(9) = FrmMain.Option2_9
        Option2(10) = FrmMain.Option2_10
        Option2(11) = FrmMain.Option2_11
        Option2(12) = FrmMain.Option2_12
        Option2(13) = FrmMain.Option2_13
        Option2(14) = FrmMain.Option2_14
        Option2(15) = FrmMain.Option2_15
        Option2(16) = FrmMain.Option2_16
        Option2(17) = FrmMain.Option2_17
        ' Option2(18) fills the top slot. UBound(Option2) is 18 and its Length is 19.
        Option2(18) = FrmMain.Option2_18
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption3Array()
        ' Option3 follows the odd-numbered shape, with no index skipped between 0 and its bound.
        Option3(0) = FrmMain.Option3_0
        Option3(1) = FrmMain.Option3_1
        Option3(2) = FrmMain.Option3_2
        Option3(3) = FrmMain.Option3_3
        Option3(4) = FrmMain.Option3_4
        Option3(5) = FrmMain.Option3_5
        Option3(6) = FrmMain.Option3_6
        Option3(7) = FrmMain.Option3_7
        Option3(8) = FrmMain.Option3_8
        Option3(9) = FrmMain.Option3_9
        Option3(10) = FrmMain.Option3_10
        Option3(11) = FrmMain.Option3_11
        Option3(12) = FrmMain.Option3_12
        Option3(13) = FrmMain.Option3_13
        Option3(14) = FrmMain.Option3_14
        Option3(15) = FrmMain.Option3_15
        Option3(16) = FrmMain.Option3_16
        Option3(17) = FrmMain.Option3_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots.
    ''' </summary>
    Public Sub SetOption4Array()
        ' Option4 follows the even-numbered shape: 19 assignments with no gap.
        Option4(0) = FrmMain.Option4_0
        Option4(1) = FrmMain.Option4_1
        Option4(2) = FrmMain.Option4_2
        Option4(3) = FrmMain.Option4_3
        Option4(4) = FrmMain.Option4_4
        Option4(5) = FrmMain.Option4_5
        Option4(6) = FrmMain.Option4_6
        Option4(7) = FrmMain.Option4_7
        Option4(8) = FrmMain.Option4_8
        Option4(9) = FrmMain.Option4_9
        Option4(10) = FrmMain.Option4_10
        Option4(11) = FrmMain.Option4_11
        Option4(12) = FrmMain.Option4_12
        Option4(13) = FrmMain.Option4_13
        Option4(14) = FrmMain.Option4_14
        Option4(15) = FrmMain.Option4_15
        Option4(16) = FrmMain.Option4_16
        Option4(17) = FrmMain.Option4_17
        Option4(18) = FrmMain.Option4_18
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption5Array()
        ' Option5(i) and Option6(i) are both set for i from 0 to 17. Only Option6 continues to 18.
        Option5(0) = FrmMain.Option5_0
        Option5(1) = FrmMain.Option5_1
        Option5(2) = FrmMain.Option5_2
        Option5(3) = FrmMain.Option5_3
        Option5(4) = FrmMain.Option5_4
        Option5(5) = FrmMain.Option5_5
        Option5(6) = FrmMain.Option5_6
        Option5(7) = FrmMain.Option5_7
        Option5(8) = FrmMain.Option5_8
        Option5(9) = FrmMain.Option5_9
        Option5(10) = FrmMain.Option5_10
        Option5(11) = FrmMain.Option5_11
        Option5(12) = FrmMain.Option5_12
        Option5(13) = FrmMain.Option5_13
        Option5(14) = FrmMain.Option5_14
        Option5(15) = FrmMain.Option5_15
        Option5(16) = FrmMain.Option5_16
        Option5(17) = FrmMain.Option5_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots.
    ''' </summary>
    Public Sub SetOption6Array()
        Option6(0) = FrmMain.Option6_0
        Option6(1) = FrmMain.Option6_1
        Option6(2) = FrmMain.Option6_2
        Option6(3) = FrmMain.Option6_3
        Option6(4) = FrmMain.Option6_4
        Option6(5) = FrmMain.Option6_5
        Option6(6) = FrmMain.Option6_6
        Option6(7) = FrmMain.Option6_7
        Option6(8) = FrmMain.Option6_8
        Option6(9) = FrmMain.Option6_9
        Option6(10) = FrmMain.Option6_10
        Option6(11) = FrmMain.Option6_11
        Option6(12) = FrmMain.Option6_12
        Option6(13) = FrmMain.Option6_13
        Option6(14) = FrmMain.Option6_14
        Option6(15) = FrmMain.Option6_15
        Option6(16) = FrmMain.Option6_16
        Option6(17) = FrmMain.Option6_17
        Option6(18) = FrmMain.Option6_18
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption7Array()
        ' As in every Option Sub, this stores the button reference, not its Checked state. Reading
        ' Option7(i).Checked later gives the state at the time of reading.
        Option7(0) = FrmMain.Option7_0
        Option7(1) = FrmMain.Option7_1
        Option7(2) = FrmMain.Option7_2
        Option7(3) = FrmMain.Option7_3
        Option7(4) = FrmMain.Option7_4
        Option7(5) = FrmMain.Option7_5
        Option7(6) = FrmMain.Option7_6
        Option7(7) = FrmMain.Option7_7
        Option7(8) = FrmMain.Option7_8
        Option7(9) = FrmMain.Option7_9
        Option7(10) = FrmMain.Option7_10
        Option7(11) = FrmMain.Option7_11
        Option7(12) = FrmMain.Option7_12
        Option7(13) = FrmMain.Option7_13
        Option7(14) = FrmMain.Option7_14
        Option7(15) = FrmMain.Option7_15
        Option7(16) = FrmMain.Option7_16
        Option7(17) = FrmMain.Option7_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots.
    ''' </summary>
    Public Sub SetOption8Array()
        Option8(0) = FrmMain.Option8_0
        Option8(1) = FrmMain.Option8_1
        Option8(2) = FrmMain.Option8_2
        Option8(3) = FrmMain.Option8_3
        Option8(4) = FrmMain.Option8_4
        Option8(5) = FrmMain.Option8_5
        Option8(6) = FrmMain.Option8_6
        Option8(7) = FrmMain.Option8_7
        Option8(8) = FrmMain.Option8_8
        Option8(9) = FrmMain.Option8_9
        Option8(10) = FrmMain.Option8_10
        Option8(11) = FrmMain.Option8_11
        Option8(12) = FrmMain.Option8_12
        Option8(13) = FrmMain.Option8_13
        Option8(14) = FrmMain.Option8_14
        Option8(15) = FrmMain.Option8_15
        Option8(16) = FrmMain.Option8_16
        Option8(17) = FrmMain.Option8_17
        Option8(18) = FrmMain.Option8_18
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption9Array()
        ' Option9 ends at 17, like the other odd-numbered arrays. Code that handles Option9 and
        ' Option10 in one loop needs UBound taken from each array separately.
        Option9(0) = FrmMain.Option9_0
        Option9(1) = FrmMain.Option9_1
        Option9(2) = FrmMain.Option9_2
        Option9(3) = FrmMain.Option9_3
        Option9(4) = FrmMain.Option9_4
        Option9(5) = FrmMain.Option9_5
        Option9(6) = FrmMain.Option9_6
        Option9(7) = FrmMain.Option9_7
        Option9(8) = FrmMain.Option9_8
        Option9(9) = FrmMain.Option9_9
        Option9(10) = FrmMain.Option9_10
        Option9(11) = FrmMain.Option9_11
        Option9(12) = FrmMain.Option9_12
        Option9(13) = FrmMain.Option9_13
        Option9(14) = FrmMain.Option9_14
        Option9(15) = FrmMain.Option9_15
        Option9(16) = FrmMain.Option9_16
        Option9(17) = FrmMain.Option9_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots.
    ''' </summary>
    Public Sub SetOption10Array()
        Option10(0) = FrmMain.Option10_0
        Option10(1) = FrmMain.Option10_1
        Option10(2) = FrmMain.Option10_2
        Option10(3) = FrmMain.Option10_3
        Option10(4) = FrmMain.Option10_4
        Option10(5) = FrmMain.Option10_5
        Option10(6) = FrmMain.Option10_6
        Option10(7) = FrmMain.Option10_7
        Option10(8) = FrmMain.Option10_8
        Option10(9) = FrmMain.Option10_9
        Option10(10) = FrmMain.Option10_10
        Option10(11) = FrmMain.Option10_11
        Option10(12) = FrmMain.Option10_12
        Option10(13) = FrmMain.Option10_13
        Option10(14) = FrmMain.Option10_14
        Option10(15) = FrmMain.Option10_15
        Option10(16) = FrmMain.Option10_16
        Option10(17) = FrmMain.Option10_17
        Option10(18) = FrmMain.Option10_18
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption11Array()
        Option11(0) = FrmMain.Option11_0
        Option11(1) = FrmMain.Option11_1
        Option11(2) = FrmMain.Option11_2
        Option11(3) = FrmMain.Option11_3
        Option11(4) = FrmMain.Option11_4
        Option11(5) = FrmMain.Option11_5
        Option11(6) = FrmMain.Option11_6
        Option11(7) = FrmMain.Option11_7
        Option11(8) = FrmMain.Option11_8
        Option11(9) = FrmMain.Option11_9
        Option11(10) = FrmMain.Option11_10
        Option11(11) = FrmMain.Option11_11
        Option11(12) = FrmMain.Option11_12
        Option11(13) = FrmMain.Option11_13
        Option11(14) = FrmMain.Option11_14
        Option11(15) = FrmMain.Option11_15
        Option11(16) = FrmMain.Option11_16
        Option11(17) = FrmMain.Option11_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots.
    ''' </summary>
    Public Sub SetOption12Array()
        ' Index 18 in Option12 has no match in Option11.
        Option12(0) = FrmMain.Option12_0
        Option12(1) = FrmMain.Option12_1
        Option12(2) = FrmMain.Option12_2
        Option12(3) = FrmMain.Option12_3
        Option12(4) = FrmMain.Option12_4
        Option12(5) = FrmMain.Option12_5
        Option12(6) = FrmMain.Option12_6
        Option12(7) = FrmMain.Option12_7
        Option12(8) = FrmMain.Option12_8
        Option12(9) = FrmMain.Option12_9
        Option12(10) = FrmMain.Option12_10
        Option12(11) = FrmMain.Option12_11
        Option12(12) = FrmMain.Option12_12
        Option12(13) = FrmMain.Option12_13
        Option12(14) = FrmMain.Option12_14
        Option12(15) = FrmMain.Option12_15
        Option12(16) = FrmMain.Option12_16
        Option12(17) = FrmMain.Option12_17
        Option12(18) = FrmMain.Option12_18
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption13Array()
        ' Option13(0) is a button, unlike frmPort(0) and the other per-port arrays that start at
        ' 1.
        Option13(0) = FrmMain.Option13_0
        Option13(1) = FrmMain.Option13_1
        Option13(2) = FrmMain.Option13_2
        Option13(3) = FrmMain.Option13_3
        Option13(4) = FrmMain.Option13_4
        Option13(5) = FrmMain.Option13_5
        Option13(6) = FrmMain.Option13_6
        Option13(7) = FrmMain.Option13_7
        Option13(8) = FrmMain.Option13_8
        Option13(9) = FrmMain.Option13_9
        Option13(10) = FrmMain.Option13_10
        Option13(11) = FrmMain.Option13_11
        Option13(12) = FrmMain.Option13_12
        Option13(13) = FrmMain.Option13_13
        Option13(14) = FrmMain.Option13_14
        Option13(15) = FrmMain.Option13_15
        Option13(16) = FrmMain.Option13_16
        Option13(17) = FrmMain.Option13_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots.
    ''' </summary>
    Public Sub SetOption14Array()
        Option14(0) = FrmMain.Option14_0
        Option14(1) = FrmMain.Option14_1
        Option14(2) = FrmMain.Option14_2
        Option14(3) = FrmMain.Option14_3
        Option14(4) = FrmMain.Option14_4
        Option14(5) = FrmMain.Option14_5
        Option14(6) = FrmMain.Option14_6
        Option14(7) = FrmMain.Option14_7
        Option14(8) = FrmMain.Option14_8
        Option14(9) = FrmMain.Option14_9
        Option14(10) = FrmMain.Option14_10
        Option14(11) = FrmMain.Option14_11
        Option14(12) = FrmMain.Option14_12
        Option14(13) = FrmMain.Option14_13
        Option14(14) = FrmMain.Option14_14
        Option14(15) = FrmMain.Option14_15
        Option14(16) = FrmMain.Option14_16
        Option14(17) = FrmMain.Option14_17
        Option14(18) = FrmMain.Option14_18
    End Sub


    ''' <summary>
    ''' Fills 0 to 17, all 18 slots.
    ''' </summary>
    Public Sub SetOption15Array()
        ' Option15 is the last odd-numbered array with bound 17. Across Option1 to Option16 there
        ' are 8 × 18 + 8 × 19 = 144 + 152 = 296 buttons.
        Option15(0) = FrmMain.Option15_0
        Option15(1) = FrmMain.Option15_1
        Option15(2) = FrmMain.Option15_2
        Option15(3) = FrmMain.Option15_3
        Option15(4) = FrmMain.Option15_4
        Option15(5) = FrmMain.Option15_5
        Option15(6) = FrmMain.Option15_6
        Option15(7) = FrmMain.Option15_7
        Option15(8) = FrmMain.Option15_8
        Option15(9) = FrmMain.Option15_9
        Option15(10) = FrmMain.Option15_10
        Option15(11) = FrmMain.Option15_11
        Option15(12) = FrmMain.Option15_12
        Option15(13) = FrmMain.Option15_13
        Option15(14) = FrmMain.Option15_14
        Option15(15) = FrmMain.Option15_15
        Option15(16) = FrmMain.Option15_16
        Option15(17) = FrmMain.Option15_17
    End Sub


    ''' <summary>
    ''' Fills 0 to 18, all 19 slots.
    ''' </summary>
    Public Sub SetOption16Array()
        ' Option16 is the last of the bound-18 arrays, and Option16(18) is its top slot.
        Option16(0) = FrmMain.Option16_0
        Option16(1) = FrmMain.Option16_1
        Option16(2) = FrmMain.Option16_2
        Option16(3) = FrmMain.Option16_3
        Option16(4) = FrmMain.Option16_4
        Option16(5) = FrmMain.Option16_5
        Option16(6) = FrmMain.Option16_6
        Option16(7) = FrmMain.Option16_7
        Option16(8) = FrmMain.Option16_8
        Option16(9) = FrmMain.Option16_9
        Option16(10) = FrmMain.Option16_10
        Option16(11) = FrmMain.Option16_11
        Option16(12) = FrmMain.Option16_12
        Option16(13) = FrmMain.Option16_13
        Option16(14) = FrmMain.Option16_14
        Option16(15) = FrmMain.Option16_15
        Option16(16) = FrmMain.Option16_16
        Option16(17) = FrmMain.Option16_17
        Option16(18) = FrmMain.Option16_18
    End Sub


    ''' <summary>
    ''' Fills all 48 slots, 0 to 47.
    ''' </summary>
    Public Sub SetOption17Array()
        ' Option17(i) is FrmMain.Option17_i, set in 48 assignments in ascending order.
        Option17(0) = FrmMain.Option17_0
        Option17(1) = FrmMain.Option17_1
        Option17(2) = FrmMain.Option17_2
        Option17(3) = FrmMain.Option17_3
        Option17(4) = FrmMain.Option17_4
        Option17(5) = FrmMain.Option17_5
        Option17(6) = FrmMain.Option17_6
        Option17(7) = FrmMain.Option17_7
        Option17(8) = FrmMain.Option17_8
        Option17(9) = FrmMain.Option17_9
        Option17(10) = FrmMain.Option17_10
        Option17(11) = FrmMain.Option17_11
        Option17(12) = FrmMain.Option17_12
        Option17(13) = FrmMain.Option17_13
        Option17(14) = FrmMain.Option17_14
        Option17(15) = FrmMain.Option17_15
        Option17(16) = FrmMain.Option17_16
        Option17(17) = FrmMain.Option17_17
        Option17(18) = FrmMain.Option17_18
        Option17(19) = FrmMain.Option17_19
        Option17(20) = FrmMain.Option17_20
        Option17(21) = FrmMain.Option17_21
        Option17(22) = FrmMain.Option17_22
        Option17(23) = FrmMain.Option17_23
        Option17(24) = FrmMain.Option17_24
        Option17(25) = FrmMain.Option17_25
        Option17(26) = FrmMain.Option17_26
        Option17(27) = FrmMain.Option17_27
        Option17(28) = FrmMain.Option17_28
        Option17(29) = FrmMain.Option17_29
        Option17(30) = FrmMain.Option17_30
        Option17(31) = FrmMain.Option17_31
        Option17(32) = FrmMain.Option17_32
        Option17(33) = FrmMain.Option17_33
        Option17(34) = FrmMain.Option17_34
        Option17(35) = FrmMain.Option17_35
        Option17(36) = FrmMain.Option17_36
        Option17(37) = FrmMain.Option17_37
        Option17(38) = FrmMain.Option17_38
        Option17(39) = FrmMain.Option17_39
        Option17(40) = FrmMain.Option17_40
        Option17(41) = FrmMain.Option17_41
        Option17(42) = FrmMain.Option17_42
        Option17(43) = FrmMain.Option17_43
        Option17(44) = FrmMain.Option17_44
        Option17(45) = FrmMain.Option17_45
        Option17(46) = FrmMain.Option17_46
        ' Index 47 is the bound. Across Option17 to Option20 there are 4 × 48 = 192 buttons once
        ' all four Subs have run.
        Option17(47) = FrmMain.Option17_47
    End Sub


    ''' <summary>
    ''' Fills all 48 slots, 0 to 47.
    ''' </summary>
    Public Sub SetOption18Array()
        ' Option18 uses the same range as Option17, so Option17(i) and Option18(i) share every
        ' index.
        Option18(0) = FrmMain.Option18_0
        Option18(1) = FrmMain.Option18_1
        Option18(2) = FrmMain.Option18_2
        Option18(3) = FrmMain.Option18_3
        Option18(4) = FrmMain.Option18_4
        Option18(5) = FrmMain.Option18_5
        Option18(6) = FrmMain.Option18_6
        Option18(7) = FrmMain.Option18_7
        Option18(8) = FrmMain.Option18_8
        Option18(9) = FrmMain.Option18_9
        Option18(10) = FrmMain.Option18_10
        Option18(11) = FrmMain.Option18_11
        Option18(12) = FrmMain.Option18_12
        Option18(13) = FrmMain.Option18_13
        Option18(14) = FrmMain.Option18_14
        Option18(15) = FrmMain.Option18_15
        Option18(16) = FrmMain.Option18_16
        Option18(17) = FrmMain.Option18_17
        Option18(18) = FrmMain.Option18_18
        Option18(19) = FrmMain.Option18_19
        Option18(20) = FrmMain.Option18_20
        Option18(21) = FrmMain.Option18_21
        Option18(22) = FrmMain.Option18_22
        Option18(23) = FrmMain.Option18_23
        Option18(24) = FrmMain.Option18_24
        Option18(25) = FrmMain.Option18_25
        Option18(26) = FrmMain.Option18_26
        Option18(27) = FrmMain.Option18_27
        Option18(28) = FrmMain.Option18_28
        Option18(29) = FrmMain.Option18_29
        Option18(30) = FrmMain.Option18_30
        Option18(31) = FrmMain.Option18_31
        Option18(32) = FrmMain.Option18_32
        Option18(33) = FrmMain.Option18_33
        Option18(34) = FrmMain.Option18_34
        Option18(35) = FrmMain.Option18_35
        Option18(36) = FrmMain.Option18_36
        Option18(37) = FrmMain.Option18_37
        Option18(38) = FrmMain.Option18_38
        Option18(39) = FrmMain.Option18_39
        Option18(40) = FrmMain.Option18_40
        Option18(41) = FrmMain.Option18_41
        Option18(42) = FrmMain.Option18_42
        Option18(43) = FrmMain.Option18_43
        Option18(44) = FrmMain.Option18_44
        Option18(45) = FrmMain.Option18_45
        Option18(46) = FrmMain.Option18_46
        Option18(47) = FrmMain.Option18_47
    End Sub


    ''' <summary>
    ''' Fills all 48 slots, 0 to 47.
    ''' </summary>
    Public Sub SetOption19Array()
        ' After these 48 assignments, For i = 0 To 47 reaches every element without meeting
        ' Nothing.
        Option19(0) = FrmMain.Option19_0
        Option19(1) = FrmMain.Option19_1
        Option19(2) = FrmMain.Option19_2
        Option19(3) = FrmMain.Option19_3
        Option19(4) = FrmMain.Option19_4
        Option19(5) = FrmMain.Option19_5
        Option19(6) = FrmMain.Option19_6
        Option19(7) = FrmMain.Option19_7
        Option19(8) = FrmMain.Option19_8
        Option19(9) = FrmMain.Option19_9
        Option19(10) = FrmMain.Option19_10
        Option19(11) = FrmMain.Option19_11
        Option19(12) = FrmMain.Option19_12
        Option19(13) = FrmMain.Option19_13
        Option19(14) = FrmMain.Option19_14
        Option19(15) = FrmMain.Option19_15
        Option19(16) = FrmMain.Option19_16
        Option19(17) = FrmMain.Option19_17
        Option19(18) = FrmMain.Option19_18
        Option19(19) = FrmMain.Option19_19
        Option19(20) = FrmMain.Option19_20
        Option19(21) = FrmMain.Option19_21
        Option19(22) = FrmMain.Option19_22
        Option19(23) = FrmMain.Option19_23
        Option19(24) = FrmMain.Option19_24
        Option19(25) = FrmMain.Option19_25
        Option19(26) = FrmMain.Option19_26
        Option19(27) = FrmMain.Option19_27
        Option19(28) = FrmMain.Option19_28
        Option19(29) = FrmMain.Option19_29
        Option19(30) = FrmMain.Option19_30
        Option19(31) = FrmMain.Option19_31
        Option19(32) = FrmMain.Option19_32
        Option19(33) = FrmMain.Option19_33
        Option19(34) = FrmMain.Option19_34
        Option19(35) = FrmMain.Option19_35
        Option19(36) = FrmMain.Option19_36
        Option19(37) = FrmMain.Option19_37
        Option19(38) = FrmMain.Option19_38
        Option19(39) = FrmMain.Option19_39
        Option19(40) = FrmMain.Option19_40
        Option19(41) = FrmMain.Option19_41
        Option19(42) = FrmMain.Option19_42
        Option19(43) = FrmMain.Option19_43
        Option19(44) = FrmMain.Option19_44
        Option19(45) = FrmMain.Option19_45
        Option19(46) = FrmMain.Option19_46
        Option19(47) = FrmMain.Option19_47
    End Sub


    ''' <summary>
    ''' Fills all 48 slots, 0 to 47.
    ''' </summary>
    Public Sub SetOption20Array()
        ' Option20 is the last of the four bound-47 arrays. Option20(48) throws
        ' IndexOutOfRangeException.
        Option20(0) = FrmMain.Option20_0
        Option20(1) = FrmMain.Option20_1
        Option20(2) = FrmMain.Option20_2
        Option20(3) = FrmMain.Option20_3
        Option20(4) = FrmMain.Option20_4
        Option20(5) = FrmMain.Option20_5
        Option20(6) = FrmMain.Option20_6
        Option20(7) = FrmMain.Option20_7
        Option20(8) = FrmMain.Option20_8
        Option20(9) = FrmMain.Option20_9
        Option20(10) = FrmMain.Option20_10
        Option20(11) = FrmMain.Option20_11
        Option20(12) = FrmMain.Option20_12
        Option20(13) = FrmMain.Option20_13
        Option20(14) = FrmMain.Option20_14
        Option20(15) = FrmMain.Option20_15
        Option20(16) = FrmMain.Option20_16
        Option20(17) = FrmMain.Option20_17
        Option20(18) = FrmMain.Option20_18
        Option20(19) = FrmMain.Option20_19
        Option20(20) = FrmMain.Option20_20
        Option20(21) = FrmMain.Option20_21
        Option20(22) = FrmMain.Option20_22
        Option20(23) = FrmMain.Option20_23
        Option20(24) = FrmMain.Option20_24
        Option20(25) = FrmMain.Option20_25
        Option20(26) = FrmMain.Option20_26
        Option20(27) = FrmMain.Option20_27
        Option20(28) = FrmMain.Option20_28
        Option20(29) = FrmMain.Option20_29
        Option20(30) = FrmMain.Option20_30
        Option20(31) = FrmMain.Option20_31
        Option20(32) = FrmMain.Option20_32
        Option20(33) = FrmMain.Option20_33
        Option20(34) = FrmMain.Option20_34
        Option20(35) = FrmMain.Option20_35
        Option20(36) = FrmMain.Option20_36
        Option20(37) = FrmMain.Option20_37
        Option20(38) = FrmMain.Option20_38
        Option20(39) = FrmMain.Option20_39
        Option20(40) = FrmMain.Option20_40
        Option20(41) = FrmMain.Option20_41
        Option20(42) = FrmMain.Option20_42
        Option20(43) = FrmMain.Option20_43
        Option20(44) = FrmMain.Option20_44
        Option20(45) = FrmMain.Option20_45
        Option20(46) = FrmMain.Option20_46
        Option20(47) = FrmMain.Option20_47
    End Sub


    ''' <summary>
    ''' Fills all 178 slots, 0 to 177. A control added to the form needs both a new line here and a
    ''' larger bound on txtSV.
    ''' </summary>
    Public Sub SettxtSVArray()
        ' txtSV(i) is FrmMain.txtSV_i for each i, set in 178 assignments in ascending order with
        ' no gap.
        txtSV(0) = FrmMain.txtSV_0
        txtSV(1) = FrmMain.txtSV_1
        txtSV(2) = FrmMain.txtSV_2
        txtSV(3) = FrmMain.txtSV_3
        txtSV(4) = FrmMain.txtSV_4
        txtSV(5) = FrmMain.txtSV_5
        txtSV(6) = FrmMain.txtSV_6
        txtSV(7) = FrmMain.txtSV_7
        txtSV(8) = FrmMain.txtSV_8
        txtSV(9) = FrmMain.txtSV_9
        txtSV(10) = FrmMain.txtSV_10
        txtSV(11) = FrmMain.txtSV_11
        txtSV(12) = FrmMain.txtSV_12
        txtSV(13) = FrmMain.txtSV_13
        txtSV(14) = FrmMain.txtSV_14
        txtSV(15) = FrmMain.txtSV_15
        txtSV(16) = FrmMain.txtSV_16
        txtSV(17) = FrmMain.txtSV_17
        txtSV(18) = FrmMain.txtSV_18
        txtSV(19) = FrmMain.txtSV_19
        txtSV(20) = FrmMain.txtSV_20
        txtSV(21) = FrmMain.txtSV_21
        txtSV(22) = FrmMain.txtSV_22
        txtSV(23) = FrmMain.txtSV_23
        txtSV(24) = FrmMain.txtSV_24
        txtSV(25) = FrmMain.txtSV_25
        txtSV(26) = FrmMain.txtSV_26
        txtSV(27) = FrmMain.txtSV_27
        txtSV(28) = FrmMain.txtSV_28
        txtSV(29) = FrmMain.txtSV_29
        txtSV(30) = FrmMain.txtSV_30
        txtSV(31) = FrmMain.txtSV_31
        txtSV(32) = FrmMain.txtSV_32
        txtSV(33) = FrmMain.txtSV_33
        txtSV(34) = FrmMain.txtSV_34
        txtSV(35) = FrmMain.txtSV_35
        txtSV(36) = FrmMain.txtSV_36
        txtSV(37) = FrmMain.txtSV_37
        txtSV(38) = FrmMain.txtSV_38
        txtSV(39) = FrmMain.txtSV_39
        txtSV(40) = FrmMain.txtSV_40
        txtSV(41) = FrmMain.txtSV_41
        txtSV(42) = FrmMain.txtSV_42
        txtSV(43) = FrmMain.txtSV_43
        txtSV(44) = FrmMain.txtSV_44
        txtSV(45) = FrmMain.txtSV_45
        txtSV(46) = FrmMain.txtSV_46
        txtSV(47) = FrmMain.txtSV_47
        txtSV(48) = FrmMain.txtSV_48
        txtSV(49) = FrmMain.txtSV_49
        txtSV(50) = FrmMain.txtSV_50
        txtSV(51) = FrmMain.txtSV_51
        txtSV(52) = FrmMain.txtSV_52
        txtSV(53) = FrmMain.txtSV_53
        txtSV(54) = FrmMain.txtSV_54
        txtSV(55) = FrmMain.txtSV_55
        txtSV(56) = FrmMain.txtSV_56
        txtSV(57) = FrmMain.txtSV_57
        txtSV(58) = FrmMain.txtSV_58
        txtSV(59) = FrmMain.txtSV_59
        txtSV(60) = FrmMain.txtSV_60
        txtSV(61) = FrmMain.txtSV_61
        txtSV(62) = FrmMain.txtSV_62
        txtSV(63) = FrmMain.txtSV_63
        txtSV(64) = FrmMain.txtSV_64
        txtSV(65) = FrmMain.txtSV_65
        txtSV(66) = FrmMain.txtSV_66
        txtSV(67) = FrmMain.txtSV_67
        txtSV(68) = FrmMain.txtSV_68
        txtSV(69) = FrmMain.txtSV_69
        txtSV(70) = FrmMain.txtSV_70
        txtSV(71) = FrmMain.txtSV_71
        txtSV(72) = FrmMain.txtSV_72
        txtSV(73) = FrmMain.txtSV_73
        txtSV(74) = FrmMain.txtSV_74
        txtSV(75) = FrmMain.txtSV_75
        txtSV(76) = FrmMain.txtSV_76
        txtSV(77) = FrmMain.txtSV_77
        txtSV(78) = FrmMain.txtSV_78
        txtSV(79) = FrmMain.txtSV_79
        txtSV(80) = FrmMain.txtSV_80
        txtSV(81) = FrmMain.txtSV_81
        txtSV(82) = FrmMain.txtSV_82
        txtSV(83) = FrmMain.txtSV_83
        txtSV(84) = FrmMain.txtSV_84
        txtSV(85) = FrmMain.txtSV_85
        txtSV(86) = FrmMain.txtSV_86
        txtSV(87) = FrmMain.txtSV_87
        txtSV(88) = FrmMain.txtSV_88
        txtSV(89) = FrmMain.txtSV_89
        txtSV(90) = FrmMain.txtSV_90
        txtSV(91) = FrmMain.txtSV_91
        txtSV(92) = FrmMain.txtSV_92
        txtSV(93) = FrmMain.txtSV_93
        txtSV(94) = FrmMain.txtSV_94
        txtSV(95) = FrmMain.txtSV_95
        txtSV(96) = FrmMain.txtSV_96
        txtSV(97) = FrmMain.txtSV_97
        txtSV(98) = FrmMain.txtSV_98
        txtSV(99) = FrmMain.txtSV_99
        ' From index 100 on, the suffix has three digits, but the mapping is still txtSV(i) =
        ' FrmMain.txtSV_i. No offset is applied anywhere in the list.
        txtSV(100) = FrmMain.txtSV_100
        txtSV(101) = FrmMain.txtSV_101
        txtSV(102) = FrmMain.txtSV_102
        txtSV(103) = FrmMain.txtSV_103
        txtSV(104) = FrmMain.txtSV_104
        txtSV(105) = FrmMain.txtSV_105
        txtSV(106) = FrmMain.txtSV_106
        txtSV(107) = FrmMain.txtSV_107
        txtSV(108) = FrmMain.txtSV_108
        txtSV(109) = FrmMain.txtSV_109
        txtSV(110) = FrmMain.txtSV_110
        txtSV(111) = FrmMain.txtSV_111
        txtSV(112) = FrmMain.txtSV_112
        txtSV(113) = FrmMain.txtSV_113
        txtSV(114) = FrmMain.txtSV_114
        txtSV(115) = FrmMain.txtSV_115
        txtSV(116) = FrmMain.txtSV_116
        txtSV(117) = FrmMain.txtSV_117
        txtSV(118) = FrmMain.txtSV_118
        txtSV(119) = FrmMain.txtSV_119
        txtSV(120) = FrmMain.txtSV_120
        txtSV(121) = FrmMain.txtSV_121
        txtSV(122) = FrmMain.txtSV_122
        txtSV(123) = FrmMain.txtSV_123
        txtSV(124) = FrmMain.txtSV_124
        txtSV(125) = FrmMain.txtSV_125
        txtSV(126) = FrmMain.txtSV_126
        txtSV(127) = FrmMain.txtSV_127
        txtSV(128) = FrmMain.txtSV_128
        txtSV(129) = FrmMain.txtSV_129
        txtSV(130) = FrmMain.txtSV_130
        txtSV(131) = FrmMain.txtSV_131
        txtSV(132) = FrmMain.txtSV_132
        txtSV(133) = FrmMain.txtSV_133
        txtSV(134) = FrmMain.txtSV_134
        txtSV(135) = FrmMain.txtSV_135
        txtSV(136) = FrmMain.txtSV_136
        txtSV(137) = FrmMain.txtSV_137
        txtSV(138) = FrmMain.txtSV_138
        txtSV(139) = FrmMain.txtSV_139
        txtSV(140) = FrmMain.txtSV_140
        txtSV(141) = FrmMain.txtSV_141
        txtSV(142) = FrmMain.txtSV_142
        txtSV(143) = FrmMain.txtSV_143
        txtSV(144) = FrmMain.txtSV_144
        txtSV(145) = FrmMain.txtSV_145
        txtSV(146) = FrmMain.txtSV_146
        txtSV(147) = FrmMain.txtSV_147
        txtSV(148) = FrmMain.txtSV_148
        txtSV(149) = FrmMain.txtSV_149
        txtSV(150) = FrmMain.txtSV_150
        txtSV(151) = FrmMain.txtSV_151
        txtSV(152) = FrmMain.txtSV_152
        txtSV(153) = FrmMain.txtSV_153
        txtSV(154) = FrmMain.txtSV_154
        txtSV(155) = FrmMain.txtSV_155
        txtSV(156) = FrmMain.txtSV_156
        txtSV(157) = FrmMain.txtSV_157
        txtSV(158) = FrmMain.txtSV_158
        txtSV(159) = FrmMain.txtSV_159
        txtSV(160) = FrmMain.txtSV_160
        txtSV(161) = FrmMain.txtSV_161
        txtSV(162) = FrmMain.txtSV_162
        txtSV(163) = FrmMain.txtSV_163
        txtSV(164) = FrmMain.txtSV_164
        txtSV(165) = FrmMain.txtSV_165
        txtSV(166) = FrmMain.txtSV_166
        txtSV(167) = FrmMain.txtSV_167
        txtSV(168) = FrmMain.txtSV_168
        txtSV(169) = FrmMain.txtSV_169
        txtSV(170) = FrmMain.txtSV_170
        txtSV(171) = FrmMain.txtSV_171
        txtSV(172) = FrmMain.txtSV_172
        txtSV(173) = FrmMain.txtSV_173
        txtSV(174) = FrmMain.txtSV_174
        txtSV(175) = FrmMain.txtSV_175
        txtSV(176) = FrmMain.txtSV_176
        ' txtSV(177) is the bound. UBound(txtSV) returns 177 and Length returns 178.
        txtSV(177) = FrmMain.txtSV_177

    End Sub


    ''' <summary>
    ''' Fills 1 to 16. TrainAdres(0) stays Nothing.
    ''' </summary>
    Public Sub SetTrainAdresArray()
        ' TrainAdres(i) for i from 1 to 16 pairs by index with MPdata(i), which is filled over the
        ' same range.
        TrainAdres(1) = FrmMain.TrainAdres_1
        TrainAdres(2) = FrmMain.TrainAdres_2
        TrainAdres(3) = FrmMain.TrainAdres_3
        TrainAdres(4) = FrmMain.TrainAdres_4
        TrainAdres(5) = FrmMain.TrainAdres_5
        TrainAdres(6) = FrmMain.TrainAdres_6
        TrainAdres(7) = FrmMain.TrainAdres_7
        TrainAdres(8) = FrmMain.TrainAdres_8
        TrainAdres(9) = FrmMain.TrainAdres_9
        TrainAdres(10) = FrmMain.TrainAdres_10
        TrainAdres(11) = FrmMain.TrainAdres_11
        TrainAdres(12) = FrmMain.TrainAdres_12
        TrainAdres(13) = FrmMain.TrainAdres_13
        TrainAdres(14) = FrmMain.TrainAdres_14
        TrainAdres(15) = FrmMain.TrainAdres_15
        TrainAdres(16) = FrmMain.TrainAdres_16
    End Sub


    ''' <summary>
    ''' Fills all four slots, 0 to 3.
    ''' </summary>
    Public Sub SetMaskArray()
        ' Mask_0 to Mask_3 go into Mask(0) to Mask(3). Mask(4) does not exist.
        Mask(0) = FrmMain.Mask_0
        Mask(1) = FrmMain.Mask_1
        Mask(2) = FrmMain.Mask_2
        Mask(3) = FrmMain.Mask_3
    End Sub


    ''' <summary>
    ''' Fills 1 to 16. MPdata(0) stays Nothing, although MPckData(0) and MPckMask(0) are set.
    ''' </summary>
    Public Sub SetMPdataArray()
        ' MPdata(i) and MPckData(i) are both set for i from 1 to 16.
        MPdata(1) = FrmMain.MPdata_1
        MPdata(2) = FrmMain.MPdata_2
        MPdata(3) = FrmMain.MPdata_3
        MPdata(4) = FrmMain.MPdata_4
        MPdata(5) = FrmMain.MPdata_5
        MPdata(6) = FrmMain.MPdata_6
        MPdata(7) = FrmMain.MPdata_7
        MPdata(8) = FrmMain.MPdata_8
        MPdata(9) = FrmMain.MPdata_9
        MPdata(10) = FrmMain.MPdata_10
        MPdata(11) = FrmMain.MPdata_11
        MPdata(12) = FrmMain.MPdata_12
        MPdata(13) = FrmMain.MPdata_13
        MPdata(14) = FrmMain.MPdata_14
        MPdata(15) = FrmMain.MPdata_15
        MPdata(16) = FrmMain.MPdata_16
    End Sub


    ''' <summary>
    ''' Fills all four slots, 0 to 3.
    ''' </summary>
    Public Sub SetDataArray()
        ' Data(i) is FrmMain.Data_i. Data and Mask share the four indices but hold different text
        ' boxes.
        Data(0) = FrmMain.Data_0
        Data(1) = FrmMain.Data_1
        Data(2) = FrmMain.Data_2
        Data(3) = FrmMain.Data_3
    End Sub


    ''' <summary>
    ''' Fills all 17 slots, 0 to 16.
    ''' </summary>
    Public Sub SetMPckDataArray()
        ' Once this Sub and SetMPckMaskArray have run, For i = 0 To 16 over MPckData and MPckMask
        ' together meets no Nothing.
        MPckData(0) = FrmMain.MPckData_0
        MPckData(1) = FrmMain.MPckData_1
        MPckData(2) = FrmMain.MPckData_2
        MPckData(3) = FrmMain.MPckData_3
        MPckData(4) = FrmMain.MPckData_4
        MPckData(5) = FrmMain.MPckData_5
        MPckData(6) = FrmMain.MPckData_6
        MPckData(7) = FrmMain.MPckData_7
        MPckData(8) = FrmMain.MPckData_8
        MPckData(9) = FrmMain.MPckData_9
        MPckData(10) = FrmMain.MPckData_10
        MPckData(11) = FrmMain.MPckData_11
        MPckData(12) = FrmMain.MPckData_12
        MPckData(13) = FrmMain.MPckData_13
        MPckData(14) = FrmMain.MPckData_14
        MPckData(15) = FrmMain.MPckData_15
        MPckData(16) = FrmMain.MPckData_16
    End Sub


    ''' <summary>
    ''' Fills all 17 slots, 0 to 16, matching SetMPckDataArray.
    ''' </summary>
    Public Sub SetMPckMaskArray()
        ' This Sub writes the same indices as SetMPckDataArray, so MPckMask(i).Checked and
        ' MPckData(i).Checked can be read as a pair for each i.
        MPckMask(0) = FrmMain.MPckMask_0
        MPckMask(1) = FrmMain.MPckMask_1
        MPckMask(2) = FrmMain.MPckMask_2
        MPckMask(3) = FrmMain.MPckMask_3
        MPckMask(4) = FrmMain.MPckMask_4
        MPckMask(5) = FrmMain.MPckMask_5
        MPckMask(6) = FrmMain.MPckMask_6
        MPckMask(7) = FrmMain.MPckMask_7
        MPckMask(8) = FrmMain.MPckMask_8
        MPckMask(9) = FrmMain.MPckMask_9
        MPckMask(10) = FrmMain.MPckMask_10
        MPckMask(11) = FrmMain.MPckMask_11
        MPckMask(12) = FrmMain.MPckMask_12
        MPckMask(13) = FrmMain.MPckMask_13
        MPckMask(14) = FrmMain.MPckMask_14
        MPckMask(15) = FrmMain.MPckMask_15
        MPckMask(16) = FrmMain.MPckMask_16
    End Sub


    ''' <summary>
    ''' Only indices 5 to 12 are set. Testbutton(0) to Testbutton(4) stay Nothing, so loops must
    ''' start at 5.
    ''' </summary>
    Public Sub SetTestbuttonArray()
        ' The first assignment is index 5. For i = 5 To 12 runs 8 times, one pass per assignment
        ' here, while For i = 0 To 12 hits Testbutton(0) = Nothing on its first pass.
        Testbutton(5) = FrmMain.Testbutton_5
        Testbutton(6) = FrmMain.Testbutton_6
        Testbutton(7) = FrmMain.Testbutton_7
        Testbutton(8) = FrmMain.Testbutton_8
        Testbutton(9) = FrmMain.Testbutton_9
        Testbutton(10) = FrmMain.Testbutton_10
        Testbutton(11) = FrmMain.Testbutton_11
        Testbutton(12) = FrmMain.Testbutton_12
    End Sub


    ''' <summary>
    ''' Fills 5 to 12 only, matching SetTestbuttonArray. VScroll2(0) to VScroll2(4) stay Nothing.
    ''' </summary>
    Public Sub SetVScroll2Array()
        ' VScroll2(i) sits at the same index as Testbutton(i). The index is the only link between
        ' a button and its scroll bar.
        VScroll2(5) = FrmMain.VScroll2_5
        VScroll2(6) = FrmMain.VScroll2_6
        VScroll2(7) = FrmMain.VScroll2_7
        VScroll2(8) = FrmMain.VScroll2_8
        VScroll2(9) = FrmMain.VScroll2_9
        VScroll2(10) = FrmMain.VScroll2_10
        VScroll2(11) = FrmMain.VScroll2_11
        VScroll2(12) = FrmMain.VScroll2_12
    End Sub


    ''' <summary>
    ''' Fills 5 to 12 only. Indices 0 to 4 stay Nothing.
    ''' </summary>
    Public Sub SetVScroll3Array()
        ' These eight assignments cover the same indices as VScroll2 and VScroll4.
        VScroll3(5) = FrmMain.VScroll3_5
        VScroll3(6) = FrmMain.VScroll3_6
        VScroll3(7) = FrmMain.VScroll3_7
        VScroll3(8) = FrmMain.VScroll3_8
        VScroll3(9) = FrmMain.VScroll3_9
        VScroll3(10) = FrmMain.VScroll3_10
        VScroll3(11) = FrmMain.VScroll3_11
        VScroll3(12) = FrmMain.VScroll3_12
    End Sub


    ''' <summary>
    ''' Fills 5 to 12 only. Indices 0 to 4 stay Nothing.
    ''' </summary>
    Public Sub SetVScroll4Array()
        ' UBound(VScroll4) is 12, so the top index written equals the bound, and VScroll4(13)
        ' throws.
        VScroll4(5) = FrmMain.VScroll4_5
        VScroll4(6) = FrmMain.VScroll4_6
        VScroll4(7) = FrmMain.VScroll4_7
        VScroll4(8) = FrmMain.VScroll4_8
        VScroll4(9) = FrmMain.VScroll4_9
        VScroll4(10) = FrmMain.VScroll4_10
        VScroll4(11) = FrmMain.VScroll4_11
        VScroll4(12) = FrmMain.VScroll4_12
    End Sub


    ''' <summary>
    ''' Fills all 33 slots, 0 to 32.
    ''' </summary>
    Public Sub SetSlotOnDisplayArray()
        ' SlotOnDisplay(i) is FrmMain.SlotOnDisplay_i, giving 33 radio buttons. Slot 0 is included
        ' here but not in SetSlotActivityArray.
        SlotOnDisplay(0) = FrmMain.SlotOnDisplay_0
        SlotOnDisplay(1) = FrmMain.SlotOnDisplay_1
        SlotOnDisplay(2) = FrmMain.SlotOnDisplay_2
        SlotOnDisplay(3) = FrmMain.SlotOnDisplay_3
        SlotOnDisplay(4) = FrmMain.SlotOnDisplay_4
        SlotOnDisplay(5) = FrmMain.SlotOnDisplay_5
        SlotOnDisplay(6) = FrmMain.SlotOnDisplay_6
        SlotOnDisplay(7) = FrmMain.SlotOnDisplay_7
        SlotOnDisplay(8) = FrmMain.SlotOnDisplay_8
        SlotOnDisplay(9) = FrmMain.SlotOnDisplay_9
        SlotOnDisplay(10) = FrmMain.SlotOnDisplay_10
        SlotOnDisplay(11) = FrmMain.SlotOnDisplay_11
        SlotOnDisplay(12) = FrmMain.SlotOnDisplay_12
        SlotOnDisplay(13) = FrmMain.SlotOnDisplay_13
        SlotOnDisplay(14) = FrmMain.SlotOnDisplay_14
        SlotOnDisplay(15) = FrmMain.SlotOnDisplay_15
        SlotOnDisplay(16) = FrmMain.SlotOnDisplay_16
        SlotOnDisplay(17) = FrmMain.SlotOnDisplay_17
        SlotOnDisplay(18) = FrmMain.SlotOnDisplay_18
        SlotOnDisplay(19) = FrmMain.SlotOnDisplay_19
        SlotOnDisplay(20) = FrmMain.SlotOnDisplay_20
        SlotOnDisplay(21) = FrmMain.SlotOnDisplay_21
        SlotOnDisplay(22) = FrmMain.SlotOnDisplay_22
        SlotOnDisplay(23) = FrmMain.SlotOnDisplay_23
        SlotOnDisplay(24) = FrmMain.SlotOnDisplay_24
        SlotOnDisplay(25) = FrmMain.SlotOnDisplay_25
        SlotOnDisplay(26) = FrmMain.SlotOnDisplay_26
        SlotOnDisplay(27) = FrmMain.SlotOnDisplay_27
        SlotOnDisplay(28) = FrmMain.SlotOnDisplay_28
        SlotOnDisplay(29) = FrmMain.SlotOnDisplay_29
        SlotOnDisplay(30) = FrmMain.SlotOnDisplay_30
        SlotOnDisplay(31) = FrmMain.SlotOnDisplay_31
        ' SlotOnDisplay(32) fills the bound, which is the same top index as every slot array in
        ' this group.
        SlotOnDisplay(32) = FrmMain.SlotOnDisplay_32
    End Sub


    ''' <summary>
    ''' Fills 1 to 32. SlotActivity(0) stays Nothing, though SlotOnDisplay(0) is set.
    ''' </summary>
    Public Sub SetSlotActivityArray()
        ' These are 32 PictureBox assignments. SlotActivity(i) and SlotOnDisplay(i) are both set
        ' only for i from 1 to 32.
        SlotActivity(1) = FrmMain.SlotActivity_1
        SlotActivity(2) = FrmMain.SlotActivity_2
        SlotActivity(3) = FrmMain.SlotActivity_3
        SlotActivity(4) = FrmMain.SlotActivity_4
        SlotActivity(5) = FrmMain.SlotActivity_5
        SlotActivity(6) = FrmMain.SlotActivity_6
        SlotActivity(7) = FrmMain.SlotActivity_7
        SlotActivity(8) = FrmMain.SlotActivity_8
        SlotActivity(9) = FrmMain.SlotActivity_9
        SlotActivity(10) = FrmMain.SlotActivity_10
        SlotActivity(11) = FrmMain.SlotActivity_11
        SlotActivity(12) = FrmMain.SlotActivity_12
        SlotActivity(13) = FrmMain.SlotActivity_13
        SlotActivity(14) = FrmMain.SlotActivity_14
        SlotActivity(15) = FrmMain.SlotActivity_15
        SlotActivity(16) = FrmMain.SlotActivity_16
        SlotActivity(17) = FrmMain.SlotActivity_17
        SlotActivity(18) = FrmMain.SlotActivity_18
        SlotActivity(19) = FrmMain.SlotActivity_19
        SlotActivity(20) = FrmMain.SlotActivity_20
        SlotActivity(21) = FrmMain.SlotActivity_21
        SlotActivity(22) = FrmMain.SlotActivity_22
        SlotActivity(23) = FrmMain.SlotActivity_23
        SlotActivity(24) = FrmMain.SlotActivity_24
        SlotActivity(25) = FrmMain.SlotActivity_25
        SlotActivity(26) = FrmMain.SlotActivity_26
        SlotActivity(27) = FrmMain.SlotActivity_27
        SlotActivity(28) = FrmMain.SlotActivity_28
        SlotActivity(29) = FrmMain.SlotActivity_29
        SlotActivity(30) = FrmMain.SlotActivity_30
        SlotActivity(31) = FrmMain.SlotActivity_31
        SlotActivity(32) = FrmMain.SlotActivity_32
    End Sub


    ''' <summary>
    ''' Fills all 33 slots, 0 to 32.
    ''' </summary>
    Public Sub SetTrainNummerArray()
        ' This Sub fills from 0, like SetSlotOnDisplayArray, so TrainNummer(0) is a text box even
        ' though TakeTrainNr(0) and ClearTrainNr(0) stay Nothing.
        TrainNummer(0) = FrmMain.TrainNummer_0
        TrainNummer(1) = FrmMain.TrainNummer_1
        TrainNummer(2) = FrmMain.TrainNummer_2
        TrainNummer(3) = FrmMain.TrainNummer_3
        TrainNummer(4) = FrmMain.TrainNummer_4
        TrainNummer(5) = FrmMain.TrainNummer_5
        TrainNummer(6) = FrmMain.TrainNummer_6
        TrainNummer(7) = FrmMain.TrainNummer_7
        TrainNummer(8) = FrmMain.TrainNummer_8
        TrainNummer(9) = FrmMain.TrainNummer_9
        TrainNummer(10) = FrmMain.TrainNummer_10
        TrainNummer(11) = FrmMain.TrainNummer_11
        TrainNummer(12) = FrmMain.TrainNummer_12
        TrainNummer(13) = FrmMain.TrainNummer_13
        TrainNummer(14) = FrmMain.TrainNummer_14
        TrainNummer(15) = FrmMain.TrainNummer_15
        TrainNummer(16) = FrmMain.TrainNummer_16
        TrainNummer(17) = FrmMain.TrainNummer_17
        TrainNummer(18) = FrmMain.TrainNummer_18
        TrainNummer(19) = FrmMain.TrainNummer_19
        TrainNummer(20) = FrmMain.TrainNummer_20
        TrainNummer(21) = FrmMain.TrainNummer_21
        TrainNummer(22) = FrmMain.TrainNummer_22
        TrainNummer(23) = FrmMain.TrainNummer_23
        TrainNummer(24) = FrmMain.TrainNummer_24
        TrainNummer(25) = FrmMain.TrainNummer_25
        TrainNummer(26) = FrmMain.TrainNummer_26
        TrainNummer(27) = FrmMain.TrainNummer_27
        TrainNummer(28) = FrmMain.TrainNummer_28
        TrainNummer(29) = FrmMain.TrainNummer_29
        TrainNummer(30) = FrmMain.TrainNummer_30
        TrainNummer(31) = FrmMain.TrainNummer_31
        ' TrainNummer(32) ends the list at the bound, so all 33 slots of its Length are filled.
        TrainNummer(32) = FrmMain.TrainNummer_32
    End Sub


    ''' <summary>
    ''' Fills 1 to 32. TakeTrainNr(0) stays Nothing.
    ''' </summary>
    Public Sub SetTakeTrainNrArray()
        ' TakeTrainNr(i) sits at the same index as TrainNummer(i) and ClearTrainNr(i). Index 0 has
        ' a TrainNummer but no TakeTrainNr.
        TakeTrainNr(1) = FrmMain.TakeTrainNr_1
        TakeTrainNr(2) = FrmMain.TakeTrainNr_2
        TakeTrainNr(3) = FrmMain.TakeTrainNr_3
        TakeTrainNr(4) = FrmMain.TakeTrainNr_4
        TakeTrainNr(5) = FrmMain.TakeTrainNr_5
        TakeTrainNr(6) = FrmMain.TakeTrainNr_6
        TakeTrainNr(7) = FrmMain.TakeTrainNr_7
        TakeTrainNr(8) = FrmMain.TakeTrainNr_8
        TakeTrainNr(9) = FrmMain.TakeTrainNr_9
        TakeTrainNr(10) = FrmMain.TakeTrainNr_10
        TakeTrainNr(11) = FrmMain.TakeTrainNr_11
        TakeTrainNr(12) = FrmMain.TakeTrainNr_12
        TakeTrainNr(13) = FrmMain.TakeTrainNr_13
        TakeTrainNr(14) = FrmMain.TakeTrainNr_14
        TakeTrainNr(15) = FrmMain.TakeTrainNr_15
        TakeTrainNr(16) = FrmMain.TakeTrainNr_16
        TakeTrainNr(17) = FrmMain.TakeTrainNr_17
        TakeTrainNr(18) = FrmMain.TakeTrainNr_18
        TakeTrainNr(19) = FrmMain.TakeTrainNr_19
        TakeTrainNr(20) = FrmMain.TakeTrainNr_20
        TakeTrainNr(21) = FrmMain.TakeTrainNr_21
        TakeTrainNr(22) = FrmMain.TakeTrainNr_22
        TakeTrainNr(23) = FrmMain.TakeTrainNr_23
        TakeTrainNr(24) = FrmMain.TakeTrainNr_24
        TakeTrainNr(25) = FrmMain.TakeTrainNr_25
        TakeTrainNr(26) = FrmMain.TakeTrainNr_26
        TakeTrainNr(27) = FrmMain.TakeTrainNr_27
        TakeTrainNr(28) = FrmMain.TakeTrainNr_28
        TakeTrainNr(29) = FrmMain.TakeTrainNr_29
        TakeTrainNr(30) = FrmMain.TakeTrainNr_30
        TakeTrainNr(31) = FrmMain.TakeTrainNr_31
        TakeTrainNr(32) = FrmMain.TakeTrainNr_32
    End Sub


    ''' <summary>
    ''' Fills 1 to 32. ClearTrainNr(0) stays Nothing.
    ''' </summary>
    Public Sub SetClearTrainNrArray()
        ' This Sub fills the same range as SetTakeTrainNrArray. Both Subs must run before code
        ' uses the two buttons of one slot together.
        ClearTrainNr(1) = FrmMain.ClearTrainNr_1
        ClearTrainNr(2) = FrmMain.ClearTrainNr_2
        ClearTrainNr(3) = FrmMain.ClearTrainNr_3
        ClearTrainNr(4) = FrmMain.ClearTrainNr_4
        ClearTrainNr(5) = FrmMain.ClearTrainNr_5
        ClearTrainNr(6) = FrmMain.ClearTrainNr_6
        ClearTrainNr(7) = FrmMain.ClearTrainNr_7
        ClearTrainNr(8) = FrmMain.ClearTrainNr_8
        ClearTrainNr(9) = FrmMain.ClearTrainNr_9
        ClearTrainNr(10) = FrmMain.ClearTrainNr_10
        ClearTrainNr(11) = FrmMain.ClearTrainNr_11
        ClearTrainNr(12) = FrmMain.ClearTrainNr_12
        ClearTrainNr(13) = FrmMain.ClearTrainNr_13
        ClearTrainNr(14) = FrmMain.ClearTrainNr_14
        ClearTrainNr(15) = FrmMain.ClearTrainNr_15
        ClearTrainNr(16) = FrmMain.ClearTrainNr_16
        ClearTrainNr(17) = FrmMain.ClearTrainNr_17
        ClearTrainNr(18) = FrmMain.ClearTrainNr_18
        ClearTrainNr(19) = FrmMain.ClearTrainNr_19
        ClearTrainNr(20) = FrmMain.ClearTrainNr_20
        ClearTrainNr(21) = FrmMain.ClearTrainNr_21
        ClearTrainNr(22) = FrmMain.ClearTrainNr_22
        ClearTrainNr(23) = FrmMain.ClearTrainNr_23
        ClearTrainNr(24) = FrmMain.ClearTrainNr_24
        ClearTrainNr(25) = FrmMain.ClearTrainNr_25
        ClearTrainNr(26) = FrmMain.ClearTrainNr_26
        ClearTrainNr(27) = FrmMain.ClearTrainNr_27
        ClearTrainNr(28) = FrmMain.ClearTrainNr_28
        ClearTrainNr(29) = FrmMain.ClearTrainNr_29
        ClearTrainNr(30) = FrmMain.ClearTrainNr_30
        ClearTrainNr(31) = FrmMain.ClearTrainNr_31
        ClearTrainNr(32) = FrmMain.ClearTrainNr_32
    End Sub


    ''' <summary>
    ''' Fills 1 to 32. SlotSelect(0) stays Nothing.
    ''' </summary>
    Public Sub SetSlotSelectArray()
        ' For i = 1 To 32 is the range where SlotSelect, TakeTrainNr, ClearTrainNr, SlotActivity,
        ' SlotOnDisplay and TrainNummer all hold a control, once their six Set Subs have run.
        SlotSelect(1) = FrmMain.SlotSelect_1
        SlotSelect(2) = FrmMain.SlotSelect_2
        SlotSelect(3) = FrmMain.SlotSelect_3
        SlotSelect(4) = FrmMain.SlotSelect_4
        SlotSelect(5) = FrmMain.SlotSelect_5
        SlotSelect(6) = FrmMain.SlotSelect_6
        SlotSelect(7) = FrmMain.SlotSelect_7
        SlotSelect(8) = FrmMain.SlotSelect_8
        SlotSelect(9) = FrmMain.SlotSelect_9
        SlotSelect(10) = FrmMain.SlotSelect_10
        SlotSelect(11) = FrmMain.SlotSelect_11
        SlotSelect(12) = FrmMain.SlotSelect_12
        SlotSelect(13) = FrmMain.SlotSelect_13
        SlotSelect(14) = FrmMain.SlotSelect_14
        SlotSelect(15) = FrmMain.SlotSelect_15
        SlotSelect(16) = FrmMain.SlotSelect_16
        SlotSelect(17) = FrmMain.SlotSelect_17
        SlotSelect(18) = FrmMain.SlotSelect_18
        SlotSelect(19) = FrmMain.SlotSelect_19
        SlotSelect(20) = FrmMain.SlotSelect_20
        SlotSelect(21) = FrmMain.SlotSelect_21
        SlotSelect(22) = FrmMain.SlotSelect_22
        SlotSelect(23) = FrmMain.SlotSelect_23
        SlotSelect(24) = FrmMain.SlotSelect_24
        SlotSelect(25) = FrmMain.SlotSelect_25
        SlotSelect(26) = FrmMain.SlotSelect_26
        SlotSelect(27) = FrmMain.SlotSelect_27
        SlotSelect(28) = FrmMain.SlotSelect_28
        SlotSelect(29) = FrmMain.SlotSelect_29
        SlotSelect(30) = FrmMain.SlotSelect_30
        SlotSelect(31) = FrmMain.SlotSelect_31
        ' SlotSelect(32) is the last assignment in the module. A slot 33 would need a larger bound
        ' on each slot array so that their indices stay aligned.
        SlotSelect(32) = FrmMain.SlotSelect_32
    End Sub


End Module
