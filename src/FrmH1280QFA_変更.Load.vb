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
        glblM(1) = lblM01
        ' Load binds this screen's controls into the shared numbered lists. Slot n in glblM,
        ' gChkT, gtxtC and gchkM always stands for the same product setting. Adding a setting
        ' therefore takes one line in each of the four lists, all with the same number. Slot 0 is
        ' never written here.
        glblM(2) = lblM02
        ' The lists hold references to this form's controls, not copies. A value set through a
        ' list entry shows on this screen at once. Loading another instance of this form points
        ' every listed slot at that instance's controls instead.
        glblM(3) = lblM03
        ' Each line from here to 110 writes one slot and reads nothing else, so the lines could
        ' run in any order with the same outcome. Two lines naming the same slot would not fail:
        ' the later one silently replaces the earlier, and the control it displaced would then
        ' have no slot at all.
        glblM(4) = lblM04
        glblM(5) = lblM05
        glblM(6) = lblM06
        glblM(7) = lblM07
        ' After this form closes, the slots still refer to its controls until another Load
        ' overwrites them, so code reading the lists in the meantime reaches controls of a screen
        ' that is no longer shown.
        glblM(8) = lblM08
        glblM(9) = lblM09
        glblM(10) = lblM10
        glblM(11) = lblM11
        glblM(12) = lblM12
        glblM(13) = lblM13
        glblM(14) = lblM14
        glblM(15) = lblM15
        glblM(16) = lblM16
        glblM(17) = lblM17
        glblM(18) = lblM18
        glblM(19) = lblM19
        glblM(20) = lblM20
        glblM(21) = lblM21
        glblM(22) = lblM22
        glblM(23) = lblM23
        glblM(24) = lblM24
        glblM(25) = lblM25
        glblM(26) = lblM26
        glblM(27) = lblM27
        glblM(28) = lblM28
        glblM(29) = lblM29
        glblM(30) = lblM30
        glblM(31) = lblM31
        glblM(32) = lblM32
        glblM(33) = lblM33
        glblM(34) = lblM34
        glblM(35) = lblM35
        glblM(36) = lblM36
        glblM(37) = lblM37
        ' Removing a line does not clear its slot. The slot keeps whatever reference it held
        ' before this handler ran, which may be Nothing or a control of an earlier instance of
        ' this form, and code reading that slot would then act on a control that is not on this
        ' screen.
        glblM(38) = lblM38
        glblM(39) = lblM39
        glblM(40) = lblM40
        glblM(41) = lblM41
        glblM(42) = lblM42
        glblM(43) = lblM43
        glblM(44) = lblM44
        glblM(45) = lblM45
        glblM(46) = lblM46
        glblM(47) = lblM47
        glblM(48) = lblM48
        glblM(49) = lblM49
        glblM(50) = lblM50
        glblM(51) = lblM51
        glblM(52) = lblM52
        glblM(53) = lblM53
        glblM(54) = lblM54
        glblM(55) = lblM55
        glblM(56) = lblM56
        glblM(57) = lblM57
        glblM(58) = lblM58
        glblM(59) = lblM59
        glblM(60) = lblM60
        glblM(61) = lblM61
        glblM(62) = lblM62
        glblM(63) = lblM63
        glblM(64) = lblM64
        glblM(65) = lblM65
        glblM(66) = lblM66
        glblM(67) = lblM67
        glblM(68) = lblM68
        glblM(69) = lblM69
        glblM(70) = lblM70
        glblM(71) = lblM71
        glblM(72) = lblM72
        glblM(73) = lblM73
        glblM(74) = lblM74
        ' Load runs once for each form instance, before the form first appears, so the lists point
        ' at this screen's controls by the time a user can act on them. Code that reads the lists
        ' earlier, from the constructor for instance, still sees the previous references.
        glblM(75) = lblM75
        glblM(76) = lblM76
        glblM(77) = lblM77
        glblM(78) = lblM78
        glblM(79) = lblM79
        glblM(80) = lblM80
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
        ' The slot number is the integer index, not part of the control's name. From 100 upward
        ' the names have three digits and no padding, so name and slot match exactly, while lblM01
        ' to lblM09 carry a leading zero that slots 1 to 9 do not.
        glblM(100) = lblM100
        glblM(101) = lblM101
        glblM(102) = lblM102
        glblM(103) = lblM103
        glblM(104) = lblM104
        glblM(105) = lblM105
        glblM(106) = lblM106
        glblM(107) = lblM107
        glblM(108) = lblM108
        glblM(109) = lblM109
        ' 110 is the highest slot in every list, so each list must accept index 110 or this
        ' handler fails while the screen opens.
        glblM(110) = lblM110

        'Value0用データ参照
        '------------------------------------------------------
        gChkT(1) = ChkT01
        ' A check box must sit at the same number as its label in glblM. A check box placed under
        ' another number would show and edit a different setting than the label beside it.
        gChkT(2) = ChkT02
        ' The handler has no error handling. If any assignment throws, for example because a list
        ' is shorter than its highest slot, the handler stops there, and every later slot in this
        ' list and in the lists below keeps its earlier value.
        gChkT(3) = ChkT03
        gChkT(4) = ChkT04
        gChkT(5) = ChkT05
        gChkT(6) = ChkT06
        gChkT(7) = ChkT07
        gChkT(8) = ChkT08
        gChkT(9) = ChkT09
        gChkT(10) = ChkT10
        gChkT(11) = ChkT11
        gChkT(12) = ChkT12
        gChkT(13) = ChkT13
        gChkT(14) = ChkT14
        gChkT(15) = ChkT15
        gChkT(16) = ChkT16
        gChkT(17) = ChkT17
        gChkT(18) = ChkT18
        gChkT(19) = ChkT19
        gChkT(20) = ChkT20
        gChkT(21) = ChkT21
        gChkT(22) = ChkT22
        gChkT(23) = ChkT23
        gChkT(24) = ChkT24
        gChkT(25) = ChkT25
        gChkT(26) = ChkT26
        gChkT(27) = ChkT27
        gChkT(28) = ChkT28
        gChkT(29) = ChkT29
        gChkT(30) = ChkT30
        gChkT(31) = ChkT31
        gChkT(32) = ChkT32
        gChkT(33) = ChkT33
        gChkT(34) = ChkT34
        gChkT(35) = ChkT35
        gChkT(36) = ChkT36
        gChkT(37) = ChkT37
        gChkT(38) = ChkT38
        gChkT(39) = ChkT39
        gChkT(40) = ChkT40
        ' Nothing prevents one control from being placed in two slots. If that happened, both
        ' numbers would read and write the same check box, and one of the two settings would have
        ' no check box of its own.
        gChkT(41) = ChkT41
        gChkT(42) = ChkT42
        gChkT(43) = ChkT43
        gChkT(44) = ChkT44
        gChkT(45) = ChkT45
        gChkT(46) = ChkT46
        gChkT(47) = ChkT47
        gChkT(48) = ChkT48
        gChkT(49) = ChkT49
        gChkT(50) = ChkT50
        gChkT(51) = ChkT51
        gChkT(52) = ChkT52
        gChkT(53) = ChkT53
        gChkT(54) = ChkT54
        gChkT(55) = ChkT55
        gChkT(56) = ChkT56
        gChkT(57) = ChkT57
        gChkT(58) = ChkT58
        gChkT(59) = ChkT59
        gChkT(60) = ChkT60
        ' Filling the lists changes nothing on screen; it only records which control stands for
        ' each number. This handler sets no property of any control, so checked states, text and
        ' captions stay as they were when Load began.
        gChkT(61) = ChkT61
        gChkT(62) = ChkT62
        gChkT(63) = ChkT63
        gChkT(64) = ChkT64
        gChkT(65) = ChkT65
        gChkT(66) = ChkT66
        gChkT(67) = ChkT67
        gChkT(68) = ChkT68
        gChkT(69) = ChkT69
        gChkT(70) = ChkT70
        gChkT(71) = ChkT71
        gChkT(72) = ChkT72
        gChkT(73) = ChkT73
        gChkT(74) = ChkT74
        gChkT(75) = ChkT75
        gChkT(76) = ChkT76
        gChkT(77) = ChkT77
        gChkT(78) = ChkT78
        gChkT(79) = ChkT79
        gChkT(80) = ChkT80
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
        gChkT(101) = ChkT101
        gChkT(102) = ChkT102
        gChkT(103) = ChkT103
        gChkT(104) = ChkT104
        gChkT(105) = ChkT105
        gChkT(106) = ChkT106
        gChkT(107) = ChkT107
        gChkT(108) = ChkT108
        gChkT(109) = ChkT109
        ' gChkT ends at 110, the same last number as glblM. If the two lists stopped at different
        ' numbers, some settings would have a label entry with no check box entry, and code
        ' walking both lists by one shared number would meet an unassigned slot.
        gChkT(110) = ChkT110

        'Value1用データ参照
        '------------------------------------------------------
        gtxtC(1) = TxtC01
        ' The code text boxes follow the same numbering as the labels and the first check box
        ' list, one text box per setting.
        gtxtC(2) = TxtC02
        ' A loop over any of these lists should start at 1, since slot 0 is left as it was before
        ' Load and does not point at any control of this screen.
        gtxtC(3) = TxtC03
        gtxtC(4) = TxtC04
        gtxtC(5) = TxtC05
        gtxtC(6) = TxtC06
        gtxtC(7) = TxtC07
        gtxtC(8) = TxtC08
        gtxtC(9) = TxtC09
        gtxtC(10) = TxtC10
        gtxtC(11) = TxtC11
        gtxtC(12) = TxtC12
        gtxtC(13) = TxtC13
        gtxtC(14) = TxtC14
        gtxtC(15) = TxtC15
        gtxtC(16) = TxtC16
        gtxtC(17) = TxtC17
        gtxtC(18) = TxtC18
        gtxtC(19) = TxtC19
        gtxtC(20) = TxtC20
        gtxtC(21) = TxtC21
        gtxtC(22) = TxtC22
        gtxtC(23) = TxtC23
        gtxtC(24) = TxtC24
        gtxtC(25) = TxtC25
        gtxtC(26) = TxtC26
        gtxtC(27) = TxtC27
        gtxtC(28) = TxtC28
        gtxtC(29) = TxtC29
        gtxtC(30) = TxtC30
        gtxtC(31) = TxtC31
        gtxtC(32) = TxtC32
        gtxtC(33) = TxtC33
        gtxtC(34) = TxtC34
        gtxtC(35) = TxtC35
        gtxtC(36) = TxtC36
        gtxtC(37) = TxtC37
        gtxtC(38) = TxtC38
        gtxtC(39) = TxtC39
        gtxtC(40) = TxtC40
        gtxtC(41) = TxtC41
        gtxtC(42) = TxtC42
        gtxtC(43) = TxtC43
        gtxtC(44) = TxtC44
        gtxtC(45) = TxtC45
        ' A slot in gtxtC is tied to a setting only by its number. Nothing in this handler checks
        ' that TxtC44 sits next to lblM44 on the screen, so moving a control on the form does not
        ' change which setting its slot stands for.
        gtxtC(46) = TxtC46
        gtxtC(47) = TxtC47
        gtxtC(48) = TxtC48
        gtxtC(49) = TxtC49
        gtxtC(50) = TxtC50
        gtxtC(51) = TxtC51
        gtxtC(52) = TxtC52
        gtxtC(53) = TxtC53
        gtxtC(54) = TxtC54
        gtxtC(55) = TxtC55
        gtxtC(56) = TxtC56
        gtxtC(57) = TxtC57
        gtxtC(58) = TxtC58
        gtxtC(59) = TxtC59
        gtxtC(60) = TxtC60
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
        gtxtC(72) = TxtC72
        gtxtC(73) = TxtC73
        gtxtC(74) = TxtC74
        gtxtC(75) = TxtC75
        gtxtC(76) = TxtC76
        gtxtC(77) = TxtC77
        gtxtC(78) = TxtC78
        gtxtC(79) = TxtC79
        gtxtC(80) = TxtC80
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
        gtxtC(104) = TxtC104
        ' Identifiers in Visual Basic ignore case, so txtC105 names the same member whether it is
        ' declared as txtC105 or TxtC105. The lower-case spelling at slots 105, 106, 109 and 110
        ' does not change which control each slot receives.
        gtxtC(105) = txtC105
        gtxtC(106) = txtC106
        gtxtC(107) = TxtC107
        gtxtC(108) = TxtC108
        gtxtC(109) = txtC109
        gtxtC(110) = txtC110

        'Value2用データ参照
        '------------------------------------------------------
        gchkM(1) = ChkM01
        ' The second check box list again uses the label numbering, so each setting has two check
        ' boxes, one in gChkT and one in gchkM, at the same number.
        gchkM(2) = ChkM02
        ' gchkM is filled last of the four lists, so when any earlier line throws, this list is
        ' the one left wholly on its previous references.
        gchkM(3) = ChkM03
        gchkM(4) = ChkM04
        gchkM(5) = ChkM05
        gchkM(6) = ChkM06
        gchkM(7) = ChkM07
        gchkM(8) = ChkM08
        gchkM(9) = ChkM09
        gchkM(10) = ChkM10
        gchkM(11) = ChkM11
        gchkM(12) = ChkM12
        gchkM(13) = ChkM13
        gchkM(14) = ChkM14
        gchkM(15) = ChkM15
        gchkM(16) = ChkM16
        gchkM(17) = ChkM17
        gchkM(18) = ChkM18
        gchkM(19) = ChkM19
        gchkM(20) = ChkM20
        gchkM(21) = ChkM21
        gchkM(22) = ChkM22
        gchkM(23) = ChkM23
        gchkM(24) = ChkM24
        gchkM(25) = ChkM25
        gchkM(26) = ChkM26
        gchkM(27) = ChkM27
        ' This slot takes CheckBox28, unlike its neighbours. The number 28 is still what ties it
        ' to lblM28 and the other controls of that setting.
        gchkM(28) = CheckBox28
        ' From here to 110 the names return to the ChkM prefix, leaving CheckBox28 the only
        ' control in the four lists that does not carry its list's usual name prefix. Setting 28
        ' therefore ends up with lblM28, ChkT28, TxtC28 and CheckBox28.
        gchkM(29) = ChkM29
        gchkM(30) = ChkM30
        gchkM(31) = ChkM31
        gchkM(32) = ChkM32
        gchkM(33) = ChkM33
        gchkM(34) = ChkM34
        gchkM(35) = ChkM35
        gchkM(36) = ChkM36
        gchkM(37) = ChkM37
        gchkM(38) = ChkM38
        gchkM(39) = ChkM39
        gchkM(40) = ChkM40
        gchkM(41) = ChkM41
        gchkM(42) = ChkM42
        gchkM(43) = ChkM43
        gchkM(44) = ChkM44
        gchkM(45) = ChkM45
        gchkM(46) = ChkM46
        gchkM(47) = ChkM47
        gchkM(48) = ChkM48
        gchkM(49) = ChkM49
        gchkM(50) = ChkM50
        gchkM(51) = ChkM51
        gchkM(52) = ChkM52
        gchkM(53) = ChkM53
        gchkM(54) = ChkM54
        gchkM(55) = ChkM55
        gchkM(56) = ChkM56
        gchkM(57) = ChkM57
        gchkM(58) = ChkM58
        gchkM(59) = ChkM59
        gchkM(60) = ChkM60
        gchkM(61) = ChkM61
        gchkM(62) = ChkM62
        gchkM(63) = ChkM63
        gchkM(64) = ChkM64
        gchkM(65) = ChkM65
        gchkM(66) = ChkM66
        gchkM(67) = ChkM67
        gchkM(68) = ChkM68
        ' Each setting at number n ends up with four entries, glblM(n), gChkT(n), gtxtC(n) and
        ' gchkM(n); for n = 68 these are lblM68, ChkT68, TxtC68 and ChkM68.
        gchkM(69) = ChkM69
        gchkM(70) = ChkM70
        gchkM(71) = ChkM71
        gchkM(72) = ChkM72
        gchkM(73) = ChkM73
        gchkM(74) = ChkM74
        gchkM(75) = ChkM75
        gchkM(76) = ChkM76
        gchkM(77) = ChkM77
        gchkM(78) = ChkM78
        gchkM(79) = ChkM79
        gchkM(80) = ChkM80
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
        gchkM(104) = ChkM104
        gchkM(105) = ChkM105
        gchkM(106) = ChkM106
        gchkM(107) = ChkM107
        gchkM(108) = ChkM108
        gchkM(109) = ChkM109
        ' Only once execution passes this line do all 440 slots, 1 to 110 in each of the four
        ' lists, point at this form's controls.
        gchkM(110) = ChkM110

        ' The automatic-product option is held as a single reference outside the numbered lists.
        ' It has no slot number, so code that walks the lists by number never reaches it and has
        ' to use gchkSyohnAuto directly.
        gchkSyohnAuto = chkSyohnAuto
    End Sub

#End Region

End Class
