Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Document.Section
Partial Public Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

#Region "   フォームロード"

    '''-------------------------------------------------------------------------------
    '''   <summary>フォームロード</summary>
    '''   <param name="sender">
    ''' 送信者（コントロール）を格納する。
    ''' </param>
    '''   <param name="e">
    ''' イベント引数
    ''' </param>
    '''-------------------------------------------------------------------------------
    Private Sub FrmH1280QFA_変更_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Point用データ参照
        '------------------------------------------------------
        glblM(1) = MeasureLabel01
        ' Load binds this screen's controls into the shared numbered lists. Slot n in glblM,
        ' gChkT, gtxtC and gchkM always stands for the same product setting. Adding a setting
        ' therefore takes one line in each of the four lists, all with the same number. Slot 0 is
        ' never written here.
        glblM(2) = MeasureLabel02
        ' The lists hold references to this form's controls, not copies. A value set through a
        ' list entry shows on this screen at once. Loading another instance of this form points
        ' every listed slot at that instance's controls instead.
        glblM(3) = MeasureLabel03
        glblM(4) = MeasureLabel04
        glblM(5) = MeasureLabel05
        glblM(6) = MeasureLabel06
        glblM(7) = MeasureLabel07
        glblM(8) = MeasureLabel08
        glblM(9) = MeasureLabel09
        glblM(10) = MeasureLabel10
        glblM(11) = MeasureLabel11
        glblM(12) = MeasureLabel12
        glblM(13) = MeasureLabel13
        glblM(14) = MeasureLabel14
        glblM(15) = MeasureLabel15
        glblM(16) = MeasureLabel16
        glblM(17) = MeasureLabel17
        glblM(18) = MeasureLabel18
        glblM(19) = MeasureLabel19
        glblM(20) = MeasureLabel20
        glblM(21) = MeasureLabel21
        glblM(22) = MeasureLabel22
        glblM(23) = MeasureLabel23
        glblM(24) = MeasureLabel24
        glblM(25) = MeasureLabel25
        glblM(26) = MeasureLabel26
        glblM(27) = MeasureLabel27
        glblM(28) = MeasureLabel28
        glblM(29) = MeasureLabel29
        glblM(30) = MeasureLabel30
        glblM(31) = MeasureLabel31
        glblM(32) = MeasureLabel32
        glblM(33) = MeasureLabel33
        glblM(34) = MeasureLabel34
        glblM(35) = MeasureLabel35
        glblM(36) = MeasureLabel36
        glblM(37) = MeasureLabel37
        glblM(38) = MeasureLabel38
        glblM(39) = MeasureLabel39
        glblM(40) = MeasureLabel40
        glblM(41) = MeasureLabel41
        glblM(42) = MeasureLabel42
        glblM(43) = MeasureLabel43
        glblM(44) = MeasureLabel44
        glblM(45) = MeasureLabel45
        glblM(46) = MeasureLabel46
        glblM(47) = MeasureLabel47
        glblM(48) = MeasureLabel48
        glblM(49) = MeasureLabel49
        glblM(50) = MeasureLabel50
        glblM(51) = MeasureLabel51
        glblM(52) = MeasureLabel52
        glblM(53) = MeasureLabel53
        glblM(54) = MeasureLabel54
        glblM(55) = MeasureLabel55
        glblM(56) = MeasureLabel56
        glblM(57) = MeasureLabel57
        glblM(58) = MeasureLabel58
        glblM(59) = MeasureLabel59
        glblM(60) = MeasureLabel60
        glblM(61) = MeasureLabel61
        glblM(62) = MeasureLabel62
        glblM(63) = MeasureLabel63
        glblM(64) = MeasureLabel64
        glblM(65) = MeasureLabel65
        glblM(66) = MeasureLabel66
        glblM(67) = MeasureLabel67
        glblM(68) = MeasureLabel68
        glblM(69) = MeasureLabel69
        glblM(70) = MeasureLabel70
        glblM(71) = MeasureLabel71
        glblM(72) = MeasureLabel72
        glblM(73) = MeasureLabel73
        glblM(74) = MeasureLabel74
        glblM(75) = MeasureLabel75
        glblM(76) = MeasureLabel76
        glblM(77) = MeasureLabel77
        glblM(78) = MeasureLabel78
        glblM(79) = MeasureLabel79
        glblM(80) = MeasureLabel80
        ' The label names change pattern here and again at 101. The slot number, not the control
        ' name, decides which setting a control belongs to, so a renamed or replaced control must
        ' keep its number.
        glblM(81) = lblM81
        glblM(82) = lblM82
        glblM(83) = lblM83
        glblM(84) = lblM84
        glblM(85) = lblM85
        glblM(86) = lblM86
        glblM(87) = lblM87
        glblM(88) = lblM88
        glblM(89) = lblM89
        glblM(90) = lblM90
        glblM(91) = lblM91
        glblM(92) = lblM92
        glblM(93) = lblM93
        glblM(94) = lblM94
        glblM(95) = lblM95
        glblM(96) = lblM96
        glblM(97) = lblM97
        glblM(98) = lblM98
        glblM(99) = lblM99
        glblM(100) = lblM100
        glblM(101) = MarkLabel101
        glblM(102) = MarkLabel102
        glblM(103) = MarkLabel103
        glblM(104) = MarkLabel104
        glblM(105) = MarkLabel105
        glblM(106) = MarkLabel106
        glblM(107) = MarkLabel107
        glblM(108) = MarkLabel108
        glblM(109) = MarkLabel109
        ' 110 is the highest slot in every list, so each list must accept index 110 or this
        ' handler fails while the screen opens.
        glblM(110) = MarkLabel110

        'Value0用データ参照
        '------------------------------------------------------
        gChkT(1) = TestCheckBox01
        ' A check box must sit at the same number as its label in glblM. A check box placed under
        ' another number would show and edit a different setting than the label beside it.
        gChkT(2) = TestCheckBox02
        gChkT(3) = TestCheckBox03
        gChkT(4) = TestCheckBox04
        gChkT(5) = TCheckBox05
        gChkT(6) = TCheckBox06
        gChkT(7) = TestCheckBox07
        gChkT(8) = TestCheckBox08
        gChkT(9) = TCheckBox09
        gChkT(10) = TCheckBox10
        gChkT(11) = TCheckBox11
        gChkT(12) = TCheckBox12
        gChkT(13) = TCheckBox13
        gChkT(14) = TCheckBox14
        gChkT(15) = TCheckBox15
        gChkT(16) = TCheckBox16
        gChkT(17) = TCheckBox17
        gChkT(18) = TCheckBox18
        gChkT(19) = TCheckBox19
        gChkT(20) = TCheckBox20
        gChkT(21) = TestCheckBox21
        gChkT(22) = TCheckBox22
        gChkT(23) = TCheckBox23
        gChkT(24) = TCheckBox24
        gChkT(25) = TCheckBox25
        gChkT(26) = TCheckBox26
        gChkT(27) = TCheckBox27
        gChkT(28) = TCheckBox28
        gChkT(29) = TCheckBox29
        gChkT(30) = TCheckBox30
        gChkT(31) = TCheckBox31
        gChkT(32) = TCheckBox32
        gChkT(33) = TCheckBox33
        gChkT(34) = TCheckBox34
        gChkT(35) = TCheckBox35
        gChkT(36) = TCheckBox36
        gChkT(37) = TCheckBox37
        gChkT(38) = TCheckBox38
        gChkT(39) = TCheckBox39
        gChkT(40) = TCheckBox40
        gChkT(41) = TestCheckBox41
        gChkT(42) = TCheckBox42
        gChkT(43) = TCheckBox43
        gChkT(44) = TCheckBox44
        gChkT(45) = TCheckBox45
        gChkT(46) = TCheckBox46
        gChkT(47) = TCheckBox47
        gChkT(48) = TCheckBox48
        gChkT(49) = TCheckBox49
        gChkT(50) = TCheckBox50
        gChkT(51) = TCheckBox51
        gChkT(52) = TCheckBox52
        gChkT(53) = TCheckBox53
        gChkT(54) = TCheckBox54
        gChkT(55) = TCheckBox55
        gChkT(56) = TCheckBox56
        gChkT(57) = TCheckBox57
        gChkT(58) = TCheckBox58
        gChkT(59) = TCheckBox59
        gChkT(60) = TCheckBox60
        gChkT(61) = TestCheckBox61
        gChkT(62) = CheckBoxT62
        gChkT(63) = CheckBoxT63
        gChkT(64) = CheckBoxT64
        gChkT(65) = CheckBoxT65
        gChkT(66) = CheckBoxT66
        gChkT(67) = CheckBoxT67
        gChkT(68) = CheckBoxT68
        gChkT(69) = CheckBoxT69
        gChkT(70) = CheckBoxT70
        gChkT(71) = CheckBoxT71
        gChkT(72) = CheckBoxT72
        gChkT(73) = CheckBoxT73
        gChkT(74) = CheckBoxT74
        gChkT(75) = CheckBoxT75
        gChkT(76) = CheckBoxT76
        gChkT(77) = CheckBoxT77
        gChkT(78) = CheckBoxT78
        gChkT(79) = TCheckBox79
        gChkT(80) = TCheckBox80
        ' From 81 the check box names change pattern, and again around 101; as with the labels,
        ' only the number ties a control to its setting.
        gChkT(81) = ChkT81
        gChkT(82) = ChkT82
        gChkT(83) = ChkT83
        gChkT(84) = ChkT84
        gChkT(85) = ChkT85
        gChkT(86) = ChkT86
        gChkT(87) = ChkT87
        gChkT(88) = ChkT88
        gChkT(89) = ChkT89
        gChkT(90) = ChkT90
        gChkT(91) = ChkT91
        gChkT(92) = ChkT92
        gChkT(93) = ChkT93
        gChkT(94) = ChkT94
        gChkT(95) = ChkT95
        gChkT(96) = ChkT96
        gChkT(97) = ChkT97
        gChkT(98) = ChkT98
        gChkT(99) = ChkT99
        gChkT(100) = ChkT100
        gChkT(101) = TagCheckBox101
        gChkT(102) = ChkT102
        gChkT(103) = ChkT103
        gChkT(104) = TagCheckBox104
        gChkT(105) = TagCheckBox105
        gChkT(106) = TagCheckBox106
        gChkT(107) = TagCheckBox107
        gChkT(108) = TagCheckBox108
        gChkT(109) = TagCheckBox109
        gChkT(110) = TagCheckBox110

        'Value1用データ参照
        '------------------------------------------------------
        gtxtC(1) = CodeTextBox01
        ' The code text boxes follow the same numbering as the labels and the first check box
        ' list, one text box per setting.
        gtxtC(2) = CodeTextBox02
        gtxtC(3) = CodeTextBox03
        gtxtC(4) = CodeTextBox04
        gtxtC(5) = CodeTextBox05
        gtxtC(6) = CodeTextBox06
        gtxtC(7) = CodeTextBox07
        gtxtC(8) = CodeTextBox08
        gtxtC(9) = CodeTextBox09
        gtxtC(10) = CodeTextBox10
        gtxtC(11) = CodeTextBox11
        gtxtC(12) = CodeTextBox12
        gtxtC(13) = CodeTextBox13
        gtxtC(14) = CodeTextBox14
        gtxtC(15) = CodeTextBox15
        gtxtC(16) = CodeTextBox16
        gtxtC(17) = CodeTextBox17
        gtxtC(18) = CodeTextBox18
        gtxtC(19) = CodeTextBox19
        gtxtC(20) = CodeTextBox20
        gtxtC(21) = CodeTextBox21
        gtxtC(22) = CodeTextBox22
        gtxtC(23) = CodeTextBox23
        gtxtC(24) = CodeTextBox24
        gtxtC(25) = CodeTextBox25
        gtxtC(26) = CodeTextBox26
        gtxtC(27) = CodeTextBox27
        gtxtC(28) = CodeTextBox28
        gtxtC(29) = CodeTextBox29
        gtxtC(30) = CodeTextBox30
        gtxtC(31) = CodeTextBox31
        gtxtC(32) = CodeTextBox32
        gtxtC(33) = CodeTextBox33
        gtxtC(34) = CodeTextBox34
        gtxtC(35) = CodeTextBox35
        gtxtC(36) = CodeTextBox36
        gtxtC(37) = CodeTextBox37
        gtxtC(38) = CodeTextBox38
        gtxtC(39) = CodeTextBox39
        gtxtC(40) = CodeTextBox40
        gtxtC(41) = CodeTextBox41
        gtxtC(42) = CodeTextBox42
        gtxtC(43) = CodeTextBox43
        gtxtC(44) = CodeTextBox44
        gtxtC(45) = CodeTextBox45
        gtxtC(46) = CodeTextBox46
        gtxtC(47) = CodeTextBox47
        gtxtC(48) = CodeTextBox48
        gtxtC(49) = CodeTextBox49
        gtxtC(50) = CodeTextBox50
        gtxtC(51) = CodeTextBox51
        gtxtC(52) = CodeTextBox52
        gtxtC(53) = CodeTextBox53
        gtxtC(54) = CodeTextBox54
        gtxtC(55) = CodeTextBox55
        gtxtC(56) = CodeTextBox56
        gtxtC(57) = CodeTextBox57
        gtxtC(58) = CodeTextBox58
        gtxtC(59) = CodeTextBox59
        gtxtC(60) = CodeTextBox60
        ' The TxtC names cover 61 to 71 and 81 to 103, while 72 to 80 go back to CodeTextBox; the
        ' numbers stay continuous, and that continuity is what the lists depend on.
        gtxtC(61) = TxtC61
        gtxtC(62) = TxtC62
        gtxtC(63) = TxtC63
        gtxtC(64) = TxtC64
        gtxtC(65) = TxtC65
        gtxtC(66) = TxtC66
        gtxtC(67) = TxtC67
        gtxtC(68) = TxtC68
        gtxtC(69) = TxtC69
        gtxtC(70) = TxtC70
        gtxtC(71) = TxtC71
        gtxtC(72) = CodeTextBox72
        gtxtC(73) = CodeTextBox73
        gtxtC(74) = CodeTextBox74
        gtxtC(75) = CodeTextBox75
        gtxtC(76) = CodeTextBox76
        gtxtC(77) = CodeTextBox77
        gtxtC(78) = CodeTextBox78
        gtxtC(79) = CodeTextBox79
        gtxtC(80) = CodeTextBox80
        gtxtC(81) = TxtC81
        gtxtC(82) = TxtC82
        gtxtC(83) = TxtC83
        gtxtC(84) = TxtC84
        gtxtC(85) = TxtC85
        gtxtC(86) = TxtC86
        gtxtC(87) = TxtC87
        gtxtC(88) = TxtC88
        gtxtC(89) = TxtC89
        gtxtC(90) = TxtC90
        gtxtC(91) = TxtC91
        gtxtC(92) = TxtC92
        gtxtC(93) = TxtC93
        gtxtC(94) = TxtC94
        gtxtC(95) = TxtC95
        gtxtC(96) = TxtC96
        gtxtC(97) = TxtC97
        gtxtC(98) = TxtC98
        gtxtC(99) = TxtC99
        gtxtC(100) = TxtC100
        gtxtC(101) = TxtC101
        gtxtC(102) = TxtC102
        gtxtC(103) = TxtC103
        gtxtC(104) = CodeTextBox104
        gtxtC(105) = txtC105
        gtxtC(106) = txtC106
        gtxtC(107) = CodeTextBox107
        gtxtC(108) = CodeTextBox108
        gtxtC(109) = txtC109
        gtxtC(110) = txtC110

        'Value2用データ参照
        '------------------------------------------------------
        gchkM(1) = MeasureCheckBox01
        ' The second check box list again uses the label numbering, so each setting has two check
        ' boxes, one in gChkT and one in gchkM, at the same number.
        gchkM(2) = MeasureCheckBox02
        gchkM(3) = MeasureCheckBox03
        gchkM(4) = MeasureCheckBox04
        gchkM(5) = MCheckBox05
        gchkM(6) = MCheckBox06
        gchkM(7) = MeasureCheckBox07
        gchkM(8) = MeasureCheckBox08
        gchkM(9) = MCheckBox09
        gchkM(10) = MCheckBox10
        gchkM(11) = MCheckBox11
        gchkM(12) = MCheckBox12
        gchkM(13) = MCheckBox13
        gchkM(14) = MCheckBox14
        gchkM(15) = MCheckBox15
        gchkM(16) = MCheckBox16
        gchkM(17) = MCheckBox17
        gchkM(18) = MCheckBox18
        gchkM(19) = MCheckBox19
        gchkM(20) = MCheckBox20
        gchkM(21) = MeasureCheckBox21
        gchkM(22) = MCheckBox22
        gchkM(23) = MCheckBox23
        gchkM(24) = MCheckBox24
        gchkM(25) = MCheckBox25
        gchkM(26) = MCheckBox26
        gchkM(27) = MCheckBox27
        ' This slot takes CheckBox28, unlike its neighbours. The number 28 is still what ties it
        ' to MeasureLabel28 and the other controls of that setting.
        gchkM(28) = CheckBox28
        gchkM(29) = MCheckBox29
        gchkM(30) = MCheckBox30
        gchkM(31) = MCheckBox31
        gchkM(32) = MCheckBox32
        gchkM(33) = MCheckBox33
        gchkM(34) = MCheckBox34
        gchkM(35) = MCheckBox35
        gchkM(36) = MCheckBox36
        gchkM(37) = MCheckBox37
        gchkM(38) = MCheckBox38
        gchkM(39) = MCheckBox39
        gchkM(40) = MCheckBox40
        gchkM(41) = MeasureCheckBox41
        gchkM(42) = MCheckBox42
        gchkM(43) = MCheckBox43
        gchkM(44) = MCheckBox44
        gchkM(45) = MCheckBox45
        gchkM(46) = MCheckBox46
        gchkM(47) = MCheckBox47
        gchkM(48) = MCheckBox48
        gchkM(49) = MCheckBox49
        gchkM(50) = MCheckBox50
        gchkM(51) = MCheckBox51
        gchkM(52) = MCheckBox52
        gchkM(53) = MCheckBox53
        gchkM(54) = MCheckBox54
        gchkM(55) = MCheckBox55
        gchkM(56) = MCheckBox56
        gchkM(57) = MCheckBox57
        gchkM(58) = MCheckBox58
        gchkM(59) = MCheckBox59
        gchkM(60) = MCheckBox60
        gchkM(61) = MeasureCheckBox61
        gchkM(62) = CheckBoxM62
        gchkM(63) = CheckBoxM63
        gchkM(64) = CheckBoxM64
        gchkM(65) = CheckBoxM65
        gchkM(66) = CheckBoxM66
        gchkM(67) = CheckBoxM67
        gchkM(68) = CheckBoxM68
        gchkM(69) = CheckBoxM69
        gchkM(70) = CheckBoxM70
        gchkM(71) = CheckBoxM71
        gchkM(72) = CheckBoxM72
        gchkM(73) = CheckBoxM73
        gchkM(74) = CheckBoxM74
        gchkM(75) = CheckBoxM75
        gchkM(76) = CheckBoxM76
        gchkM(77) = CheckBoxM77
        gchkM(78) = CheckBoxM78
        gchkM(79) = MCheckBox79
        gchkM(80) = MCheckBox80
        gchkM(81) = ChkM81
        gchkM(82) = ChkM82
        gchkM(83) = ChkM83
        gchkM(84) = ChkM84
        gchkM(85) = ChkM85
        gchkM(86) = ChkM86
        gchkM(87) = ChkM87
        gchkM(88) = ChkM88
        gchkM(89) = ChkM89
        gchkM(90) = ChkM90
        gchkM(91) = ChkM91
        gchkM(92) = ChkM92
        gchkM(93) = ChkM93
        gchkM(94) = ChkM94
        gchkM(95) = ChkM95
        gchkM(96) = ChkM96
        gchkM(97) = ChkM97
        gchkM(98) = ChkM98
        gchkM(99) = ChkM99
        gchkM(100) = ChkM100
        gchkM(101) = ChkM101
        gchkM(102) = ChkM102
        gchkM(103) = ChkM103
        gchkM(104) = MarkCheckBox104
        gchkM(105) = MarkCheckBox105
        gchkM(106) = MarkCheckBox106
        gchkM(107) = MarkCheckBox107
        gchkM(108) = MarkCheckBox108
        gchkM(109) = MarkCheckBox109
        gchkM(110) = MarkCheckBox110

        ' The automatic-product option is held as a single reference outside the numbered lists.
        ' It has no slot number, so code that walks the lists by number never reaches it and has
        ' to use gchkSyohnAuto directly.
        gchkSyohnAuto = chkSyohnAuto
    End Sub

#End Region

End Class
