Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblH1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblM02 = New System.Windows.Forms.Label()
        Me.lblM01 = New System.Windows.Forms.Label()
        Me.lblM04 = New System.Windows.Forms.Label()
        Me.lblM03 = New System.Windows.Forms.Label()
        Me.lblM08 = New System.Windows.Forms.Label()
        Me.lblM07 = New System.Windows.Forms.Label()
        Me.lblM06 = New System.Windows.Forms.Label()
        Me.lblM05 = New System.Windows.Forms.Label()
        Me.lblM16 = New System.Windows.Forms.Label()
        Me.lblM15 = New System.Windows.Forms.Label()
        Me.lblM14 = New System.Windows.Forms.Label()
        Me.lblM13 = New System.Windows.Forms.Label()
        Me.lblM12 = New System.Windows.Forms.Label()
        Me.lblM11 = New System.Windows.Forms.Label()
        Me.lblM10 = New System.Windows.Forms.Label()
        Me.lblM09 = New System.Windows.Forms.Label()
        Me.lblM20 = New System.Windows.Forms.Label()
        Me.lblM19 = New System.Windows.Forms.Label()
        Me.lblM18 = New System.Windows.Forms.Label()
        Me.lblM17 = New System.Windows.Forms.Label()
        Me.ChkT01 = New System.Windows.Forms.CheckBox()
        Me.ChkM01 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ChkM21 = New System.Windows.Forms.CheckBox()
        Me.ChkT21 = New System.Windows.Forms.CheckBox()
        Me.lblM21 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ChkM61 = New System.Windows.Forms.CheckBox()
        Me.ChkT61 = New System.Windows.Forms.CheckBox()
        Me.lblM61 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ChkM41 = New System.Windows.Forms.CheckBox()
        Me.ChkT41 = New System.Windows.Forms.CheckBox()
        Me.lblM41 = New System.Windows.Forms.Label()
        Me.lblM40 = New System.Windows.Forms.Label()
        Me.lblM39 = New System.Windows.Forms.Label()
        Me.lblM38 = New System.Windows.Forms.Label()
        Me.lblM37 = New System.Windows.Forms.Label()
        Me.lblM36 = New System.Windows.Forms.Label()
        Me.lblM35 = New System.Windows.Forms.Label()
        Me.lblM34 = New System.Windows.Forms.Label()
        Me.lblM33 = New System.Windows.Forms.Label()
        Me.lblM32 = New System.Windows.Forms.Label()
        Me.lblM31 = New System.Windows.Forms.Label()
        Me.lblM30 = New System.Windows.Forms.Label()
        Me.lblM29 = New System.Windows.Forms.Label()
        Me.lblM28 = New System.Windows.Forms.Label()
        Me.lblM27 = New System.Windows.Forms.Label()
        Me.lblM26 = New System.Windows.Forms.Label()
        Me.lblM25 = New System.Windows.Forms.Label()
        Me.lblM24 = New System.Windows.Forms.Label()
        Me.lblM23 = New System.Windows.Forms.Label()
        Me.lblM22 = New System.Windows.Forms.Label()
        Me.lblM60 = New System.Windows.Forms.Label()
        Me.lblM59 = New System.Windows.Forms.Label()
        Me.lblM58 = New System.Windows.Forms.Label()
        Me.lblM57 = New System.Windows.Forms.Label()
        Me.lblM56 = New System.Windows.Forms.Label()
        Me.lblM55 = New System.Windows.Forms.Label()
        Me.lblM54 = New System.Windows.Forms.Label()
        Me.lblM53 = New System.Windows.Forms.Label()
        Me.lblM52 = New System.Windows.Forms.Label()
        Me.lblM51 = New System.Windows.Forms.Label()
        Me.lblM50 = New System.Windows.Forms.Label()
        Me.lblM49 = New System.Windows.Forms.Label()
        Me.lblM48 = New System.Windows.Forms.Label()
        Me.lblM47 = New System.Windows.Forms.Label()
        Me.lblM46 = New System.Windows.Forms.Label()
        Me.lblM45 = New System.Windows.Forms.Label()
        Me.lblM44 = New System.Windows.Forms.Label()
        Me.lblM43 = New System.Windows.Forms.Label()
        Me.lblM42 = New System.Windows.Forms.Label()
        Me.lblM80 = New System.Windows.Forms.Label()
        Me.lblM79 = New System.Windows.Forms.Label()
        Me.lblM78 = New System.Windows.Forms.Label()
        Me.lblM77 = New System.Windows.Forms.Label()
        Me.lblM76 = New System.Windows.Forms.Label()
        Me.lblM75 = New System.Windows.Forms.Label()
        Me.lblM74 = New System.Windows.Forms.Label()
        Me.lblM73 = New System.Windows.Forms.Label()
        Me.lblM72 = New System.Windows.Forms.Label()
        Me.lblM71 = New System.Windows.Forms.Label()
        Me.lblM70 = New System.Windows.Forms.Label()
        Me.lblM69 = New System.Windows.Forms.Label()
        Me.lblM68 = New System.Windows.Forms.Label()
        Me.lblM67 = New System.Windows.Forms.Label()
        Me.lblM66 = New System.Windows.Forms.Label()
        Me.lblM65 = New System.Windows.Forms.Label()
        Me.lblM64 = New System.Windows.Forms.Label()
        Me.lblM63 = New System.Windows.Forms.Label()
        Me.lblM62 = New System.Windows.Forms.Label()
        Me.ChkM02 = New System.Windows.Forms.CheckBox()
        Me.ChkT02 = New System.Windows.Forms.CheckBox()
        Me.ChkM04 = New System.Windows.Forms.CheckBox()
        Me.ChkT04 = New System.Windows.Forms.CheckBox()
        Me.ChkM03 = New System.Windows.Forms.CheckBox()
        Me.ChkT03 = New System.Windows.Forms.CheckBox()
        Me.ChkM08 = New System.Windows.Forms.CheckBox()
        Me.ChkT08 = New System.Windows.Forms.CheckBox()
        Me.ChkM07 = New System.Windows.Forms.CheckBox()
        Me.ChkT07 = New System.Windows.Forms.CheckBox()
        Me.ChkM06 = New System.Windows.Forms.CheckBox()
        Me.ChkT06 = New System.Windows.Forms.CheckBox()
        Me.ChkM05 = New System.Windows.Forms.CheckBox()
        Me.ChkT05 = New System.Windows.Forms.CheckBox()
        Me.ChkM16 = New System.Windows.Forms.CheckBox()
        Me.ChkT16 = New System.Windows.Forms.CheckBox()
        Me.ChkM15 = New System.Windows.Forms.CheckBox()
        Me.ChkT15 = New System.Windows.Forms.CheckBox()
        Me.ChkM14 = New System.Windows.Forms.CheckBox()
        Me.ChkT14 = New System.Windows.Forms.CheckBox()
        Me.ChkM13 = New System.Windows.Forms.CheckBox()
        Me.ChkT13 = New System.Windows.Forms.CheckBox()
        Me.ChkM12 = New System.Windows.Forms.CheckBox()
        Me.ChkT12 = New System.Windows.Forms.CheckBox()
        Me.ChkM11 = New System.Windows.Forms.CheckBox()
        Me.ChkT11 = New System.Windows.Forms.CheckBox()
        Me.ChkM10 = New System.Windows.Forms.CheckBox()
        Me.ChkT10 = New System.Windows.Forms.CheckBox()
        Me.ChkM09 = New System.Windows.Forms.CheckBox()
        Me.ChkT09 = New System.Windows.Forms.CheckBox()
        Me.ChkM20 = New System.Windows.Forms.CheckBox()
        Me.ChkT20 = New System.Windows.Forms.CheckBox()
        Me.ChkM19 = New System.Windows.Forms.CheckBox()
        Me.ChkT19 = New System.Windows.Forms.CheckBox()
        Me.ChkM18 = New System.Windows.Forms.CheckBox()
        Me.ChkT18 = New System.Windows.Forms.CheckBox()
        Me.ChkM17 = New System.Windows.Forms.CheckBox()
        Me.ChkT17 = New System.Windows.Forms.CheckBox()
        Me.ChkM40 = New System.Windows.Forms.CheckBox()
        Me.ChkT40 = New System.Windows.Forms.CheckBox()
        Me.ChkM39 = New System.Windows.Forms.CheckBox()
        Me.ChkT39 = New System.Windows.Forms.CheckBox()
        Me.ChkM38 = New System.Windows.Forms.CheckBox()
        Me.ChkT38 = New System.Windows.Forms.CheckBox()
        Me.ChkM37 = New System.Windows.Forms.CheckBox()
        Me.ChkT37 = New System.Windows.Forms.CheckBox()
        Me.ChkM36 = New System.Windows.Forms.CheckBox()
        Me.ChkT36 = New System.Windows.Forms.CheckBox()
        Me.ChkM35 = New System.Windows.Forms.CheckBox()
        Me.ChkT35 = New System.Windows.Forms.CheckBox()
        Me.ChkM34 = New System.Windows.Forms.CheckBox()
        Me.ChkT34 = New System.Windows.Forms.CheckBox()
        Me.ChkM33 = New System.Windows.Forms.CheckBox()
        Me.ChkT33 = New System.Windows.Forms.CheckBox()
        Me.ChkM32 = New System.Windows.Forms.CheckBox()
        Me.ChkT32 = New System.Windows.Forms.CheckBox()
        Me.ChkM31 = New System.Windows.Forms.CheckBox()
        Me.ChkT31 = New System.Windows.Forms.CheckBox()
        Me.ChkM30 = New System.Windows.Forms.CheckBox()
        Me.ChkT30 = New System.Windows.Forms.CheckBox()
        Me.ChkM29 = New System.Windows.Forms.CheckBox()
        Me.ChkT29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.ChkT28 = New System.Windows.Forms.CheckBox()
        Me.ChkM27 = New System.Windows.Forms.CheckBox()
        Me.ChkT27 = New System.Windows.Forms.CheckBox()
        Me.ChkM26 = New System.Windows.Forms.CheckBox()
        Me.ChkT26 = New System.Windows.Forms.CheckBox()
        Me.ChkM25 = New System.Windows.Forms.CheckBox()
        Me.ChkT25 = New System.Windows.Forms.CheckBox()
        Me.ChkM24 = New System.Windows.Forms.CheckBox()
        Me.ChkT24 = New System.Windows.Forms.CheckBox()
        Me.ChkM23 = New System.Windows.Forms.CheckBox()
        Me.ChkT23 = New System.Windows.Forms.CheckBox()
        Me.ChkM22 = New System.Windows.Forms.CheckBox()
        Me.ChkT22 = New System.Windows.Forms.CheckBox()
        Me.ChkM60 = New System.Windows.Forms.CheckBox()
        Me.ChkT60 = New System.Windows.Forms.CheckBox()
        Me.ChkM59 = New System.Windows.Forms.CheckBox()
        Me.ChkT59 = New System.Windows.Forms.CheckBox()
        Me.ChkM58 = New System.Windows.Forms.CheckBox()
        Me.ChkT58 = New System.Windows.Forms.CheckBox()
        Me.ChkM57 = New System.Windows.Forms.CheckBox()
        Me.ChkT57 = New System.Windows.Forms.CheckBox()
        Me.ChkM56 = New System.Windows.Forms.CheckBox()
        Me.ChkT56 = New System.Windows.Forms.CheckBox()
        Me.ChkM55 = New System.Windows.Forms.CheckBox()
        Me.ChkT55 = New System.Windows.Forms.CheckBox()
        Me.ChkM54 = New System.Windows.Forms.CheckBox()
        Me.ChkT54 = New System.Windows.Forms.CheckBox()
        Me.ChkM53 = New System.Windows.Forms.CheckBox()
        Me.ChkT53 = New System.Windows.Forms.CheckBox()
        Me.ChkM52 = New System.Windows.Forms.CheckBox()
        Me.ChkT52 = New System.Windows.Forms.CheckBox()
        Me.ChkM51 = New System.Windows.Forms.CheckBox()
        Me.ChkT51 = New System.Windows.Forms.CheckBox()
        Me.ChkM50 = New System.Windows.Forms.CheckBox()
        Me.ChkT50 = New System.Windows.Forms.CheckBox()
        Me.ChkM49 = New System.Windows.Forms.CheckBox()
        Me.ChkT49 = New System.Windows.Forms.CheckBox()
        Me.ChkM48 = New System.Windows.Forms.CheckBox()
        Me.ChkT48 = New System.Windows.Forms.CheckBox()
        Me.ChkM47 = New System.Windows.Forms.CheckBox()
        Me.ChkT47 = New System.Windows.Forms.CheckBox()
        Me.ChkM46 = New System.Windows.Forms.CheckBox()
        Me.ChkT46 = New System.Windows.Forms.CheckBox()
        Me.ChkM45 = New System.Windows.Forms.CheckBox()
        Me.ChkT45 = New System.Windows.Forms.CheckBox()
        Me.ChkM44 = New System.Windows.Forms.CheckBox()
        Me.ChkT44 = New System.Windows.Forms.CheckBox()
        Me.ChkM43 = New System.Windows.Forms.CheckBox()
        Me.ChkT43 = New System.Windows.Forms.CheckBox()
        Me.ChkM42 = New System.Windows.Forms.CheckBox()
        Me.ChkT42 = New System.Windows.Forms.CheckBox()
        Me.ChkM80 = New System.Windows.Forms.CheckBox()
        Me.ChkT80 = New System.Windows.Forms.CheckBox()
        Me.ChkM79 = New System.Windows.Forms.CheckBox()
        Me.ChkT79 = New System.Windows.Forms.CheckBox()
        Me.ChkM78 = New System.Windows.Forms.CheckBox()
        Me.ChkT78 = New System.Windows.Forms.CheckBox()
        Me.ChkM77 = New System.Windows.Forms.CheckBox()
        Me.ChkT77 = New System.Windows.Forms.CheckBox()
        Me.ChkM76 = New System.Windows.Forms.CheckBox()
        Me.ChkT76 = New System.Windows.Forms.CheckBox()
        Me.ChkM75 = New System.Windows.Forms.CheckBox()
        Me.ChkT75 = New System.Windows.Forms.CheckBox()
        Me.ChkM74 = New System.Windows.Forms.CheckBox()
        Me.ChkT74 = New System.Windows.Forms.CheckBox()
        Me.ChkM73 = New System.Windows.Forms.CheckBox()
        Me.ChkT73 = New System.Windows.Forms.CheckBox()
        Me.ChkM72 = New System.Windows.Forms.CheckBox()
        Me.ChkT72 = New System.Windows.Forms.CheckBox()
        Me.ChkM71 = New System.Windows.Forms.CheckBox()
        Me.ChkT71 = New System.Windows.Forms.CheckBox()
        Me.ChkM70 = New System.Windows.Forms.CheckBox()
        Me.ChkT70 = New System.Windows.Forms.CheckBox()
        Me.ChkM69 = New System.Windows.Forms.CheckBox()
        Me.ChkT69 = New System.Windows.Forms.CheckBox()
        Me.ChkM68 = New System.Windows.Forms.CheckBox()
        Me.ChkT68 = New System.Windows.Forms.CheckBox()
        Me.ChkM67 = New System.Windows.Forms.CheckBox()
        Me.ChkT67 = New System.Windows.Forms.CheckBox()
        Me.ChkM66 = New System.Windows.Forms.CheckBox()
        Me.ChkT66 = New System.Windows.Forms.CheckBox()
        Me.ChkM65 = New System.Windows.Forms.CheckBox()
        Me.ChkT65 = New System.Windows.Forms.CheckBox()
        Me.ChkM64 = New System.Windows.Forms.CheckBox()
        Me.ChkT64 = New System.Windows.Forms.CheckBox()
        Me.ChkM63 = New System.Windows.Forms.CheckBox()
        Me.ChkT63 = New System.Windows.Forms.CheckBox()
        Me.ChkM62 = New System.Windows.Forms.CheckBox()
        Me.ChkT62 = New System.Windows.Forms.CheckBox()
        Me.ChkHeder = New System.Windows.Forms.CheckBox()
        Me.ChkSyobetu = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New NnsTextBox.NnsTextBox()
        Me.txtSyubetu_Nm = New NnsTextBox.NnsTextBox()
        Me.TxtC21 = New NnsTextBox.NnsTextBox()
        Me.TxtC22 = New NnsTextBox.NnsTextBox()
        Me.TxtC24 = New NnsTextBox.NnsTextBox()
        Me.TxtC23 = New NnsTextBox.NnsTextBox()
        Me.TxtC28 = New NnsTextBox.NnsTextBox()
        Me.TxtC27 = New NnsTextBox.NnsTextBox()
        Me.TxtC26 = New NnsTextBox.NnsTextBox()
        Me.TxtC25 = New NnsTextBox.NnsTextBox()
        Me.TxtC30 = New NnsTextBox.NnsTextBox()
        Me.TxtC29 = New NnsTextBox.NnsTextBox()
        Me.TxtC40 = New NnsTextBox.NnsTextBox()
        Me.TxtC39 = New NnsTextBox.NnsTextBox()
        Me.TxtC38 = New NnsTextBox.NnsTextBox()
        Me.TxtC37 = New NnsTextBox.NnsTextBox()
        Me.TxtC36 = New NnsTextBox.NnsTextBox()
        Me.TxtC35 = New NnsTextBox.NnsTextBox()
        Me.TxtC34 = New NnsTextBox.NnsTextBox()
        Me.TxtC33 = New NnsTextBox.NnsTextBox()
        Me.TxtC32 = New NnsTextBox.NnsTextBox()
        Me.TxtC31 = New NnsTextBox.NnsTextBox()
        Me.TxtC60 = New NnsTextBox.NnsTextBox()
        Me.TxtC59 = New NnsTextBox.NnsTextBox()
        Me.TxtC58 = New NnsTextBox.NnsTextBox()
        Me.TxtC57 = New NnsTextBox.NnsTextBox()
        Me.TxtC56 = New NnsTextBox.NnsTextBox()
        Me.TxtC55 = New NnsTextBox.NnsTextBox()
        Me.TxtC54 = New NnsTextBox.NnsTextBox()
        Me.TxtC53 = New NnsTextBox.NnsTextBox()
        Me.TxtC52 = New NnsTextBox.NnsTextBox()
        Me.TxtC51 = New NnsTextBox.NnsTextBox()
        Me.TxtC50 = New NnsTextBox.NnsTextBox()
        Me.TxtC49 = New NnsTextBox.NnsTextBox()
        Me.TxtC48 = New NnsTextBox.NnsTextBox()
        Me.TxtC47 = New NnsTextBox.NnsTextBox()
        Me.TxtC46 = New NnsTextBox.NnsTextBox()
        Me.TxtC45 = New NnsTextBox.NnsTextBox()
        Me.TxtC44 = New NnsTextBox.NnsTextBox()
        Me.TxtC43 = New NnsTextBox.NnsTextBox()
        Me.TxtC42 = New NnsTextBox.NnsTextBox()
        Me.TxtC41 = New NnsTextBox.NnsTextBox()
        Me.TxtC20 = New NnsTextBox.NnsTextBox()
        Me.TxtC19 = New NnsTextBox.NnsTextBox()
        Me.TxtC18 = New NnsTextBox.NnsTextBox()
        Me.TxtC17 = New NnsTextBox.NnsTextBox()
        Me.TxtC16 = New NnsTextBox.NnsTextBox()
        Me.TxtC15 = New NnsTextBox.NnsTextBox()
        Me.TxtC14 = New NnsTextBox.NnsTextBox()
        Me.TxtC13 = New NnsTextBox.NnsTextBox()
        Me.TxtC12 = New NnsTextBox.NnsTextBox()
        Me.TxtC11 = New NnsTextBox.NnsTextBox()
        Me.TxtC10 = New NnsTextBox.NnsTextBox()
        Me.TxtC09 = New NnsTextBox.NnsTextBox()
        Me.TxtC08 = New NnsTextBox.NnsTextBox()
        Me.TxtC07 = New NnsTextBox.NnsTextBox()
        Me.TxtC06 = New NnsTextBox.NnsTextBox()
        Me.TxtC05 = New NnsTextBox.NnsTextBox()
        Me.TxtC04 = New NnsTextBox.NnsTextBox()
        Me.TxtC03 = New NnsTextBox.NnsTextBox()
        Me.TxtC02 = New NnsTextBox.NnsTextBox()
        Me.TxtC01 = New NnsTextBox.NnsTextBox()
        Me.TxtC80 = New NnsTextBox.NnsTextBox()
        Me.TxtC79 = New NnsTextBox.NnsTextBox()
        Me.TxtC78 = New NnsTextBox.NnsTextBox()
        Me.TxtC77 = New NnsTextBox.NnsTextBox()
        Me.TxtC76 = New NnsTextBox.NnsTextBox()
        Me.TxtC75 = New NnsTextBox.NnsTextBox()
        Me.TxtC74 = New NnsTextBox.NnsTextBox()
        Me.TxtC73 = New NnsTextBox.NnsTextBox()
        Me.TxtC72 = New NnsTextBox.NnsTextBox()
        Me.TxtC71 = New NnsTextBox.NnsTextBox()
        Me.TxtC70 = New NnsTextBox.NnsTextBox()
        Me.TxtC69 = New NnsTextBox.NnsTextBox()
        Me.TxtC68 = New NnsTextBox.NnsTextBox()
        Me.TxtC67 = New NnsTextBox.NnsTextBox()
        Me.TxtC66 = New NnsTextBox.NnsTextBox()
        Me.TxtC65 = New NnsTextBox.NnsTextBox()
        Me.TxtC64 = New NnsTextBox.NnsTextBox()
        Me.TxtC63 = New NnsTextBox.NnsTextBox()
        Me.TxtC62 = New NnsTextBox.NnsTextBox()
        Me.TxtC61 = New NnsTextBox.NnsTextBox()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtC100 = New NnsTextBox.NnsTextBox()
        Me.TxtC99 = New NnsTextBox.NnsTextBox()
        Me.TxtC98 = New NnsTextBox.NnsTextBox()
        Me.TxtC97 = New NnsTextBox.NnsTextBox()
        Me.TxtC96 = New NnsTextBox.NnsTextBox()
        Me.TxtC95 = New NnsTextBox.NnsTextBox()
        Me.TxtC94 = New NnsTextBox.NnsTextBox()
        Me.TxtC93 = New NnsTextBox.NnsTextBox()
        Me.TxtC92 = New NnsTextBox.NnsTextBox()
        Me.TxtC91 = New NnsTextBox.NnsTextBox()
        Me.TxtC90 = New NnsTextBox.NnsTextBox()
        Me.TxtC89 = New NnsTextBox.NnsTextBox()
        Me.TxtC88 = New NnsTextBox.NnsTextBox()
        Me.TxtC87 = New NnsTextBox.NnsTextBox()
        Me.TxtC86 = New NnsTextBox.NnsTextBox()
        Me.TxtC85 = New NnsTextBox.NnsTextBox()
        Me.TxtC84 = New NnsTextBox.NnsTextBox()
        Me.TxtC83 = New NnsTextBox.NnsTextBox()
        Me.TxtC82 = New NnsTextBox.NnsTextBox()
        Me.TxtC81 = New NnsTextBox.NnsTextBox()
        Me.ChkM100 = New System.Windows.Forms.CheckBox()
        Me.ChkT100 = New System.Windows.Forms.CheckBox()
        Me.ChkM99 = New System.Windows.Forms.CheckBox()
        Me.ChkT99 = New System.Windows.Forms.CheckBox()
        Me.ChkM98 = New System.Windows.Forms.CheckBox()
        Me.ChkT98 = New System.Windows.Forms.CheckBox()
        Me.ChkM97 = New System.Windows.Forms.CheckBox()
        Me.ChkT97 = New System.Windows.Forms.CheckBox()
        Me.ChkM96 = New System.Windows.Forms.CheckBox()
        Me.ChkT96 = New System.Windows.Forms.CheckBox()
        Me.ChkM95 = New System.Windows.Forms.CheckBox()
        Me.ChkT95 = New System.Windows.Forms.CheckBox()
        Me.ChkM94 = New System.Windows.Forms.CheckBox()
        Me.ChkT94 = New System.Windows.Forms.CheckBox()
        Me.ChkM93 = New System.Windows.Forms.CheckBox()
        Me.ChkT93 = New System.Windows.Forms.CheckBox()
        Me.ChkM92 = New System.Windows.Forms.CheckBox()
        Me.ChkT92 = New System.Windows.Forms.CheckBox()
        Me.ChkM91 = New System.Windows.Forms.CheckBox()
        Me.ChkT91 = New System.Windows.Forms.CheckBox()
        Me.ChkM90 = New System.Windows.Forms.CheckBox()
        Me.ChkT90 = New System.Windows.Forms.CheckBox()
        Me.ChkM89 = New System.Windows.Forms.CheckBox()
        Me.ChkT89 = New System.Windows.Forms.CheckBox()
        Me.ChkM88 = New System.Windows.Forms.CheckBox()
        Me.ChkT88 = New System.Windows.Forms.CheckBox()
        Me.ChkM87 = New System.Windows.Forms.CheckBox()
        Me.ChkT87 = New System.Windows.Forms.CheckBox()
        Me.ChkM86 = New System.Windows.Forms.CheckBox()
        Me.ChkT86 = New System.Windows.Forms.CheckBox()
        Me.ChkM85 = New System.Windows.Forms.CheckBox()
        Me.ChkT85 = New System.Windows.Forms.CheckBox()
        Me.ChkM84 = New System.Windows.Forms.CheckBox()
        Me.ChkT84 = New System.Windows.Forms.CheckBox()
        Me.ChkM83 = New System.Windows.Forms.CheckBox()
        Me.ChkT83 = New System.Windows.Forms.CheckBox()
        Me.ChkM82 = New System.Windows.Forms.CheckBox()
        Me.ChkT82 = New System.Windows.Forms.CheckBox()
        Me.lblM100 = New System.Windows.Forms.Label()
        Me.lblM99 = New System.Windows.Forms.Label()
        Me.lblM98 = New System.Windows.Forms.Label()
        Me.lblM97 = New System.Windows.Forms.Label()
        Me.lblM96 = New System.Windows.Forms.Label()
        Me.lblM95 = New System.Windows.Forms.Label()
        Me.lblM94 = New System.Windows.Forms.Label()
        Me.lblM93 = New System.Windows.Forms.Label()
        Me.lblM92 = New System.Windows.Forms.Label()
        Me.lblM91 = New System.Windows.Forms.Label()
        Me.lblM90 = New System.Windows.Forms.Label()
        Me.lblM89 = New System.Windows.Forms.Label()
        Me.lblM88 = New System.Windows.Forms.Label()
        Me.lblM87 = New System.Windows.Forms.Label()
        Me.lblM86 = New System.Windows.Forms.Label()
        Me.lblM85 = New System.Windows.Forms.Label()
        Me.lblM84 = New System.Windows.Forms.Label()
        Me.lblM83 = New System.Windows.Forms.Label()
        Me.lblM82 = New System.Windows.Forms.Label()
        Me.ChkM81 = New System.Windows.Forms.CheckBox()
        Me.ChkT81 = New System.Windows.Forms.CheckBox()
        Me.lblM81 = New System.Windows.Forms.Label()
        Me.chkSyohnAuto = New System.Windows.Forms.CheckBox()
        Me.lblSyohnAuto = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TxtC103 = New NnsTextBox.NnsTextBox()
        Me.TxtC102 = New NnsTextBox.NnsTextBox()
        Me.TxtC101 = New NnsTextBox.NnsTextBox()
        Me.ChkM103 = New System.Windows.Forms.CheckBox()
        Me.ChkT103 = New System.Windows.Forms.CheckBox()
        Me.ChkM102 = New System.Windows.Forms.CheckBox()
        Me.ChkT102 = New System.Windows.Forms.CheckBox()
        Me.ChkM101 = New System.Windows.Forms.CheckBox()
        Me.ChkT101 = New System.Windows.Forms.CheckBox()
        Me.lblM103 = New System.Windows.Forms.Label()
        Me.lblM102 = New System.Windows.Forms.Label()
        Me.lblM101 = New System.Windows.Forms.Label()
        Me.TxtC104 = New NnsTextBox.NnsTextBox()
        Me.ChkM104 = New System.Windows.Forms.CheckBox()
        Me.ChkT104 = New System.Windows.Forms.CheckBox()
        Me.lblM104 = New System.Windows.Forms.Label()
        Me.txtC105 = New NnsTextBox.NnsTextBox()
        Me.ChkM105 = New System.Windows.Forms.CheckBox()
        Me.ChkT105 = New System.Windows.Forms.CheckBox()
        Me.lblM105 = New System.Windows.Forms.Label()
        Me.txtC106 = New NnsTextBox.NnsTextBox()
        Me.ChkM106 = New System.Windows.Forms.CheckBox()
        Me.ChkT106 = New System.Windows.Forms.CheckBox()
        Me.lblM106 = New System.Windows.Forms.Label()
        Me.TxtC107 = New NnsTextBox.NnsTextBox()
        Me.ChkM107 = New System.Windows.Forms.CheckBox()
        Me.ChkT107 = New System.Windows.Forms.CheckBox()
        Me.lblM107 = New System.Windows.Forms.Label()
        Me.TxtC108 = New NnsTextBox.NnsTextBox()
        Me.ChkM108 = New System.Windows.Forms.CheckBox()
        Me.ChkT108 = New System.Windows.Forms.CheckBox()
        Me.lblM108 = New System.Windows.Forms.Label()
        Me.txtC109 = New NnsTextBox.NnsTextBox()
        Me.ChkM109 = New System.Windows.Forms.CheckBox()
        Me.ChkT109 = New System.Windows.Forms.CheckBox()
        Me.lblM109 = New System.Windows.Forms.Label()
        Me.txtC110 = New NnsTextBox.NnsTextBox()
        Me.ChkM110 = New System.Windows.Forms.CheckBox()
        Me.ChkT110 = New System.Windows.Forms.CheckBox()
        Me.lblM110 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblH1
        '
        Me.lblH1.AutoEllipsis = True
        Me.lblH1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblH1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblH1.Location = New System.Drawing.Point(4, 104)
        Me.lblH1.Name = "lblH1"
        Me.lblH1.Size = New System.Drawing.Size(88, 16)
        Me.lblH1.TabIndex = 2
        Me.lblH1.Tag = "0"
        Me.lblH1.Text = "名称 :"
        Me.lblH1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Tag = "0"
        Me.Label1.Text = "種別 :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Tag = "0"
        Me.Label2.Text = "タイトル :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM02
        '
        Me.lblM02.AutoEllipsis = True
        Me.lblM02.CausesValidation = False
        Me.lblM02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM02.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM02.Location = New System.Drawing.Point(-4, 186)
        Me.lblM02.Name = "lblM02"
        Me.lblM02.Size = New System.Drawing.Size(88, 16)
        Me.lblM02.TabIndex = 6
        Me.lblM02.Tag = "0"
        Me.lblM02.Text = "名称 :"
        Me.lblM02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM01
        '
        Me.lblM01.AutoEllipsis = True
        Me.lblM01.CausesValidation = False
        Me.lblM01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM01.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM01.Location = New System.Drawing.Point(530, 133)
        Me.lblM01.Name = "lblM01"
        Me.lblM01.Size = New System.Drawing.Size(88, 16)
        Me.lblM01.TabIndex = 5
        Me.lblM01.Tag = "0"
        Me.lblM01.Text = "名称 :"
        Me.lblM01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM01.Visible = False
        '
        'lblM04
        '
        Me.lblM04.AutoEllipsis = True
        Me.lblM04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM04.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM04.Location = New System.Drawing.Point(-4, 246)
        Me.lblM04.Name = "lblM04"
        Me.lblM04.Size = New System.Drawing.Size(88, 16)
        Me.lblM04.TabIndex = 8
        Me.lblM04.Tag = "0"
        Me.lblM04.Text = "名称 :"
        Me.lblM04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM03
        '
        Me.lblM03.AutoEllipsis = True
        Me.lblM03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM03.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM03.Location = New System.Drawing.Point(-4, 206)
        Me.lblM03.Name = "lblM03"
        Me.lblM03.Size = New System.Drawing.Size(88, 16)
        Me.lblM03.TabIndex = 7
        Me.lblM03.Tag = "0"
        Me.lblM03.Text = "名称 :"
        Me.lblM03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM08
        '
        Me.lblM08.AutoEllipsis = True
        Me.lblM08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM08.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM08.Location = New System.Drawing.Point(-4, 326)
        Me.lblM08.Name = "lblM08"
        Me.lblM08.Size = New System.Drawing.Size(88, 16)
        Me.lblM08.TabIndex = 12
        Me.lblM08.Tag = "0"
        Me.lblM08.Text = "名称 :"
        Me.lblM08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM07
        '
        Me.lblM07.AutoEllipsis = True
        Me.lblM07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM07.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM07.Location = New System.Drawing.Point(-4, 306)
        Me.lblM07.Name = "lblM07"
        Me.lblM07.Size = New System.Drawing.Size(88, 16)
        Me.lblM07.TabIndex = 11
        Me.lblM07.Tag = "0"
        Me.lblM07.Text = "名称 :"
        Me.lblM07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM06
        '
        Me.lblM06.AutoEllipsis = True
        Me.lblM06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM06.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM06.Location = New System.Drawing.Point(-4, 286)
        Me.lblM06.Name = "lblM06"
        Me.lblM06.Size = New System.Drawing.Size(88, 16)
        Me.lblM06.TabIndex = 10
        Me.lblM06.Tag = "0"
        Me.lblM06.Text = "名称 :"
        Me.lblM06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM05
        '
        Me.lblM05.AutoEllipsis = True
        Me.lblM05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM05.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM05.Location = New System.Drawing.Point(-4, 266)
        Me.lblM05.Name = "lblM05"
        Me.lblM05.Size = New System.Drawing.Size(88, 16)
        Me.lblM05.TabIndex = 9
        Me.lblM05.Tag = "0"
        Me.lblM05.Text = "名称 :"
        Me.lblM05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM16
        '
        Me.lblM16.AutoEllipsis = True
        Me.lblM16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM16.Location = New System.Drawing.Point(-4, 492)
        Me.lblM16.Name = "lblM16"
        Me.lblM16.Size = New System.Drawing.Size(88, 16)
        Me.lblM16.TabIndex = 20
        Me.lblM16.Tag = "0"
        Me.lblM16.Text = "名称 :"
        Me.lblM16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM15
        '
        Me.lblM15.AutoEllipsis = True
        Me.lblM15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM15.Location = New System.Drawing.Point(-4, 472)
        Me.lblM15.Name = "lblM15"
        Me.lblM15.Size = New System.Drawing.Size(88, 16)
        Me.lblM15.TabIndex = 19
        Me.lblM15.Tag = "0"
        Me.lblM15.Text = "名称 :"
        Me.lblM15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM14
        '
        Me.lblM14.AutoEllipsis = True
        Me.lblM14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM14.Location = New System.Drawing.Point(-4, 452)
        Me.lblM14.Name = "lblM14"
        Me.lblM14.Size = New System.Drawing.Size(88, 16)
        Me.lblM14.TabIndex = 18
        Me.lblM14.Tag = "0"
        Me.lblM14.Text = "名称 :"
        Me.lblM14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM13
        '
        Me.lblM13.AutoEllipsis = True
        Me.lblM13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM13.Location = New System.Drawing.Point(-4, 432)
        Me.lblM13.Name = "lblM13"
        Me.lblM13.Size = New System.Drawing.Size(88, 16)
        Me.lblM13.TabIndex = 17
        Me.lblM13.Tag = "0"
        Me.lblM13.Text = "名称 :"
        Me.lblM13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM12
        '
        Me.lblM12.AutoEllipsis = True
        Me.lblM12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM12.Location = New System.Drawing.Point(-4, 412)
        Me.lblM12.Name = "lblM12"
        Me.lblM12.Size = New System.Drawing.Size(88, 16)
        Me.lblM12.TabIndex = 16
        Me.lblM12.Tag = "0"
        Me.lblM12.Text = "名称 :"
        Me.lblM12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM11
        '
        Me.lblM11.AutoEllipsis = True
        Me.lblM11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM11.Location = New System.Drawing.Point(-4, 392)
        Me.lblM11.Name = "lblM11"
        Me.lblM11.Size = New System.Drawing.Size(88, 16)
        Me.lblM11.TabIndex = 15
        Me.lblM11.Tag = "0"
        Me.lblM11.Text = "名称 :"
        Me.lblM11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM10
        '
        Me.lblM10.AutoEllipsis = True
        Me.lblM10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM10.Location = New System.Drawing.Point(-4, 366)
        Me.lblM10.Name = "lblM10"
        Me.lblM10.Size = New System.Drawing.Size(88, 16)
        Me.lblM10.TabIndex = 14
        Me.lblM10.Tag = "0"
        Me.lblM10.Text = "名称 :"
        Me.lblM10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM09
        '
        Me.lblM09.AutoEllipsis = True
        Me.lblM09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM09.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM09.Location = New System.Drawing.Point(-4, 346)
        Me.lblM09.Name = "lblM09"
        Me.lblM09.Size = New System.Drawing.Size(88, 16)
        Me.lblM09.TabIndex = 13
        Me.lblM09.Tag = "0"
        Me.lblM09.Text = "名称 :"
        Me.lblM09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM20
        '
        Me.lblM20.AutoEllipsis = True
        Me.lblM20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM20.Location = New System.Drawing.Point(-4, 572)
        Me.lblM20.Name = "lblM20"
        Me.lblM20.Size = New System.Drawing.Size(88, 16)
        Me.lblM20.TabIndex = 24
        Me.lblM20.Tag = "0"
        Me.lblM20.Text = "名称 :"
        Me.lblM20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM19
        '
        Me.lblM19.AutoEllipsis = True
        Me.lblM19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM19.Location = New System.Drawing.Point(-4, 551)
        Me.lblM19.Name = "lblM19"
        Me.lblM19.Size = New System.Drawing.Size(88, 16)
        Me.lblM19.TabIndex = 23
        Me.lblM19.Tag = "0"
        Me.lblM19.Text = "名称 :"
        Me.lblM19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM18
        '
        Me.lblM18.AutoEllipsis = True
        Me.lblM18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM18.Location = New System.Drawing.Point(-4, 532)
        Me.lblM18.Name = "lblM18"
        Me.lblM18.Size = New System.Drawing.Size(88, 16)
        Me.lblM18.TabIndex = 22
        Me.lblM18.Tag = "0"
        Me.lblM18.Text = "名称 :"
        Me.lblM18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM17
        '
        Me.lblM17.AutoEllipsis = True
        Me.lblM17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM17.Location = New System.Drawing.Point(-4, 512)
        Me.lblM17.Name = "lblM17"
        Me.lblM17.Size = New System.Drawing.Size(88, 16)
        Me.lblM17.TabIndex = 21
        Me.lblM17.Tag = "0"
        Me.lblM17.Text = "名称 :"
        Me.lblM17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkT01
        '
        Me.ChkT01.AutoSize = True
        Me.ChkT01.CausesValidation = False
        Me.ChkT01.Location = New System.Drawing.Point(622, 136)
        Me.ChkT01.Name = "ChkT01"
        Me.ChkT01.Size = New System.Drawing.Size(15, 14)
        Me.ChkT01.TabIndex = 4
        Me.ChkT01.Tag = "0"
        Me.ChkT01.UseVisualStyleBackColor = True
        Me.ChkT01.Visible = False
        '
        'ChkM01
        '
        Me.ChkM01.AutoSize = True
        Me.ChkM01.CausesValidation = False
        Me.ChkM01.Location = New System.Drawing.Point(680, 134)
        Me.ChkM01.Name = "ChkM01"
        Me.ChkM01.Size = New System.Drawing.Size(15, 14)
        Me.ChkM01.TabIndex = 6
        Me.ChkM01.Tag = "0"
        Me.ChkM01.UseVisualStyleBackColor = True
        Me.ChkM01.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(76, 170)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 12)
        Me.Label26.TabIndex = 40
        Me.Label26.Tag = "0"
        Me.Label26.Text = "対象"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(108, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 12)
        Me.Label23.TabIndex = 41
        Me.Label23.Tag = "0"
        Me.Label23.Text = "列"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(142, 170)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 12)
        Me.Label24.TabIndex = 42
        Me.Label24.Tag = "0"
        Me.Label24.Text = "ＭＦﾁｪｯｸ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(342, 170)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 12)
        Me.Label25.TabIndex = 49
        Me.Label25.Tag = "0"
        Me.Label25.Text = "ＭＦﾁｪｯｸ"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(302, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 12)
        Me.Label27.TabIndex = 48
        Me.Label27.Tag = "0"
        Me.Label27.Text = "列"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(268, 170)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 12)
        Me.Label28.TabIndex = 47
        Me.Label28.Tag = "0"
        Me.Label28.Text = "対象"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkM21
        '
        Me.ChkM21.AutoSize = True
        Me.ChkM21.Location = New System.Drawing.Point(146, 594)
        Me.ChkM21.Name = "ChkM21"
        Me.ChkM21.Size = New System.Drawing.Size(15, 14)
        Me.ChkM21.TabIndex = 66
        Me.ChkM21.Tag = "0"
        Me.ChkM21.UseVisualStyleBackColor = True
        Me.ChkM21.Visible = False
        '
        'ChkT21
        '
        Me.ChkT21.AutoSize = True
        Me.ChkT21.Location = New System.Drawing.Point(88, 594)
        Me.ChkT21.Name = "ChkT21"
        Me.ChkT21.Size = New System.Drawing.Size(15, 14)
        Me.ChkT21.TabIndex = 64
        Me.ChkT21.Tag = "0"
        Me.ChkT21.UseVisualStyleBackColor = True
        '
        'lblM21
        '
        Me.lblM21.AutoEllipsis = True
        Me.lblM21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM21.Location = New System.Drawing.Point(-4, 592)
        Me.lblM21.Name = "lblM21"
        Me.lblM21.Size = New System.Drawing.Size(88, 16)
        Me.lblM21.TabIndex = 43
        Me.lblM21.Tag = "0"
        Me.lblM21.Text = "名称 :"
        Me.lblM21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(744, 170)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(52, 12)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "ＭＦﾁｪｯｸ"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(708, 170)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 12)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "列"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(670, 170)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 12)
        Me.Label32.TabIndex = 54
        Me.Label32.Text = "対象"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkM61
        '
        Me.ChkM61.AutoSize = True
        Me.ChkM61.Location = New System.Drawing.Point(544, 514)
        Me.ChkM61.Name = "ChkM61"
        Me.ChkM61.Size = New System.Drawing.Size(15, 14)
        Me.ChkM61.TabIndex = 187
        Me.ChkM61.Tag = "0"
        Me.ChkM61.UseVisualStyleBackColor = True
        Me.ChkM61.Visible = False
        '
        'ChkT61
        '
        Me.ChkT61.AutoSize = True
        Me.ChkT61.Location = New System.Drawing.Point(488, 514)
        Me.ChkT61.Name = "ChkT61"
        Me.ChkT61.Size = New System.Drawing.Size(15, 14)
        Me.ChkT61.TabIndex = 185
        Me.ChkT61.Tag = "0"
        Me.ChkT61.UseVisualStyleBackColor = True
        '
        'lblM61
        '
        Me.lblM61.AutoEllipsis = True
        Me.lblM61.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM61.Location = New System.Drawing.Point(396, 512)
        Me.lblM61.Name = "lblM61"
        Me.lblM61.Size = New System.Drawing.Size(88, 16)
        Me.lblM61.TabIndex = 50
        Me.lblM61.Tag = "0"
        Me.lblM61.Text = "名称 :"
        Me.lblM61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(542, 170)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(52, 12)
        Me.Label34.TabIndex = 63
        Me.Label34.Tag = "0"
        Me.Label34.Text = "ＭＦﾁｪｯｸ"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(502, 170)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 12)
        Me.Label35.TabIndex = 62
        Me.Label35.Tag = "0"
        Me.Label35.Text = "列"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(470, 170)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 12)
        Me.Label36.TabIndex = 61
        Me.Label36.Tag = "0"
        Me.Label36.Text = "対象"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkM41
        '
        Me.ChkM41.AutoSize = True
        Me.ChkM41.Location = New System.Drawing.Point(342, 553)
        Me.ChkM41.Name = "ChkM41"
        Me.ChkM41.Size = New System.Drawing.Size(15, 14)
        Me.ChkM41.TabIndex = 126
        Me.ChkM41.Tag = "0"
        Me.ChkM41.UseVisualStyleBackColor = True
        '
        'ChkT41
        '
        Me.ChkT41.AutoSize = True
        Me.ChkT41.Location = New System.Drawing.Point(286, 553)
        Me.ChkT41.Name = "ChkT41"
        Me.ChkT41.Size = New System.Drawing.Size(15, 14)
        Me.ChkT41.TabIndex = 124
        Me.ChkT41.Tag = "0"
        Me.ChkT41.UseVisualStyleBackColor = True
        '
        'lblM41
        '
        Me.lblM41.AutoEllipsis = True
        Me.lblM41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM41.Location = New System.Drawing.Point(194, 551)
        Me.lblM41.Name = "lblM41"
        Me.lblM41.Size = New System.Drawing.Size(88, 16)
        Me.lblM41.TabIndex = 57
        Me.lblM41.Tag = "0"
        Me.lblM41.Text = "名称 :"
        Me.lblM41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM40
        '
        Me.lblM40.AutoEllipsis = True
        Me.lblM40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM40.Location = New System.Drawing.Point(194, 532)
        Me.lblM40.Name = "lblM40"
        Me.lblM40.Size = New System.Drawing.Size(88, 16)
        Me.lblM40.TabIndex = 82
        Me.lblM40.Tag = "0"
        Me.lblM40.Text = "名称 :"
        Me.lblM40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM39
        '
        Me.lblM39.AutoEllipsis = True
        Me.lblM39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM39.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM39.Location = New System.Drawing.Point(194, 512)
        Me.lblM39.Name = "lblM39"
        Me.lblM39.Size = New System.Drawing.Size(88, 16)
        Me.lblM39.TabIndex = 81
        Me.lblM39.Tag = "0"
        Me.lblM39.Text = "名称 :"
        Me.lblM39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM38
        '
        Me.lblM38.AutoEllipsis = True
        Me.lblM38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM38.Location = New System.Drawing.Point(194, 492)
        Me.lblM38.Name = "lblM38"
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
    End Sub


End Class
