Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HeaderLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MeasureLabel02 = New System.Windows.Forms.Label()
        Me.MeasureLabel01 = New System.Windows.Forms.Label()
        Me.MeasureLabel04 = New System.Windows.Forms.Label()
        Me.MeasureLabel03 = New System.Windows.Forms.Label()
        Me.MeasureLabel08 = New System.Windows.Forms.Label()
        Me.MeasureLabel07 = New System.Windows.Forms.Label()
        Me.MeasureLabel06 = New System.Windows.Forms.Label()
        Me.MeasureLabel05 = New System.Windows.Forms.Label()
        Me.MeasureLabel16 = New System.Windows.Forms.Label()
        Me.MeasureLabel15 = New System.Windows.Forms.Label()
        Me.MeasureLabel14 = New System.Windows.Forms.Label()
        Me.MeasureLabel13 = New System.Windows.Forms.Label()
        Me.MeasureLabel12 = New System.Windows.Forms.Label()
        Me.MeasureLabel11 = New System.Windows.Forms.Label()
        Me.MeasureLabel10 = New System.Windows.Forms.Label()
        Me.MeasureLabel09 = New System.Windows.Forms.Label()
        Me.MeasureLabel20 = New System.Windows.Forms.Label()
        Me.MeasureLabel19 = New System.Windows.Forms.Label()
        Me.MeasureLabel18 = New System.Windows.Forms.Label()
        Me.MeasureLabel17 = New System.Windows.Forms.Label()
        Me.TestCheckBox01 = New System.Windows.Forms.CheckBox()
        Me.MeasureCheckBox01 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.MeasureCheckBox21 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox21 = New System.Windows.Forms.CheckBox()
        Me.MeasureLabel21 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.MeasureCheckBox61 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox61 = New System.Windows.Forms.CheckBox()
        Me.MeasureLabel61 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.MeasureCheckBox41 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox41 = New System.Windows.Forms.CheckBox()
        Me.MeasureLabel41 = New System.Windows.Forms.Label()
        Me.MeasureLabel40 = New System.Windows.Forms.Label()
        Me.MeasureLabel39 = New System.Windows.Forms.Label()
        Me.MeasureLabel38 = New System.Windows.Forms.Label()
        Me.MeasureLabel37 = New System.Windows.Forms.Label()
        Me.MeasureLabel36 = New System.Windows.Forms.Label()
        Me.MeasureLabel35 = New System.Windows.Forms.Label()
        Me.MeasureLabel34 = New System.Windows.Forms.Label()
        Me.MeasureLabel33 = New System.Windows.Forms.Label()
        Me.MeasureLabel32 = New System.Windows.Forms.Label()
        Me.MeasureLabel31 = New System.Windows.Forms.Label()
        Me.MeasureLabel30 = New System.Windows.Forms.Label()
        Me.MeasureLabel29 = New System.Windows.Forms.Label()
        Me.MeasureLabel28 = New System.Windows.Forms.Label()
        Me.MeasureLabel27 = New System.Windows.Forms.Label()
        Me.MeasureLabel26 = New System.Windows.Forms.Label()
        Me.MeasureLabel25 = New System.Windows.Forms.Label()
        Me.MeasureLabel24 = New System.Windows.Forms.Label()
        Me.MeasureLabel23 = New System.Windows.Forms.Label()
        Me.MeasureLabel22 = New System.Windows.Forms.Label()
        Me.MeasureLabel60 = New System.Windows.Forms.Label()
        Me.MeasureLabel59 = New System.Windows.Forms.Label()
        Me.MeasureLabel58 = New System.Windows.Forms.Label()
        Me.MeasureLabel57 = New System.Windows.Forms.Label()
        Me.MeasureLabel56 = New System.Windows.Forms.Label()
        Me.MeasureLabel55 = New System.Windows.Forms.Label()
        Me.MeasureLabel54 = New System.Windows.Forms.Label()
        Me.MeasureLabel53 = New System.Windows.Forms.Label()
        Me.MeasureLabel52 = New System.Windows.Forms.Label()
        Me.MeasureLabel51 = New System.Windows.Forms.Label()
        Me.MeasureLabel50 = New System.Windows.Forms.Label()
        Me.MeasureLabel49 = New System.Windows.Forms.Label()
        Me.MeasureLabel48 = New System.Windows.Forms.Label()
        Me.MeasureLabel47 = New System.Windows.Forms.Label()
        Me.MeasureLabel46 = New System.Windows.Forms.Label()
        Me.MeasureLabel45 = New System.Windows.Forms.Label()
        Me.MeasureLabel44 = New System.Windows.Forms.Label()
        Me.MeasureLabel43 = New System.Windows.Forms.Label()
        Me.MeasureLabel42 = New System.Windows.Forms.Label()
        Me.MeasureLabel80 = New System.Windows.Forms.Label()
        Me.MeasureLabel79 = New System.Windows.Forms.Label()
        Me.MeasureLabel78 = New System.Windows.Forms.Label()
        Me.MeasureLabel77 = New System.Windows.Forms.Label()
        Me.MeasureLabel76 = New System.Windows.Forms.Label()
        Me.MeasureLabel75 = New System.Windows.Forms.Label()
        Me.MeasureLabel74 = New System.Windows.Forms.Label()
        Me.MeasureLabel73 = New System.Windows.Forms.Label()
        Me.MeasureLabel72 = New System.Windows.Forms.Label()
        Me.MeasureLabel71 = New System.Windows.Forms.Label()
        Me.MeasureLabel70 = New System.Windows.Forms.Label()
        Me.MeasureLabel69 = New System.Windows.Forms.Label()
        Me.MeasureLabel68 = New System.Windows.Forms.Label()
        Me.MeasureLabel67 = New System.Windows.Forms.Label()
        Me.MeasureLabel66 = New System.Windows.Forms.Label()
        Me.MeasureLabel65 = New System.Windows.Forms.Label()
        Me.MeasureLabel64 = New System.Windows.Forms.Label()
        Me.MeasureLabel63 = New System.Windows.Forms.Label()
        Me.MeasureLabel62 = New System.Windows.Forms.Label()
        Me.MeasureCheckBox02 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox02 = New System.Windows.Forms.CheckBox()
        Me.MeasureCheckBox04 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox04 = New System.Windows.Forms.CheckBox()
        Me.MeasureCheckBox03 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox03 = New System.Windows.Forms.CheckBox()
        Me.MeasureCheckBox08 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox08 = New System.Windows.Forms.CheckBox()
        Me.MeasureCheckBox07 = New System.Windows.Forms.CheckBox()
        Me.TestCheckBox07 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox06 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox06 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox05 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox05 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox16 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox16 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox15 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox15 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox14 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox13 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox12 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox12 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox11 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox11 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox10 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox10 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox09 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox09 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox20 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox20 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox19 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox19 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox18 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox18 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox17 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox17 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox40 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox40 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox39 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox39 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox38 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox38 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox37 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox37 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox36 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox36 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox35 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox35 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox34 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox34 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox33 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox33 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox32 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox32 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox31 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox31 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox30 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox30 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox29 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox28 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox27 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox27 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox26 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox26 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox25 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox25 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox24 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox24 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox23 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox23 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox22 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox22 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox60 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox60 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox59 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox59 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox58 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox58 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox57 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox57 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox56 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox56 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox55 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox55 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox54 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox54 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox53 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox53 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox52 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox52 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox51 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox51 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox50 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox50 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox49 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox49 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox48 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox48 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox47 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox47 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox46 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox46 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox45 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox45 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox44 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox44 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox43 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox43 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox42 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox42 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox80 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox80 = New System.Windows.Forms.CheckBox()
        Me.MCheckBox79 = New System.Windows.Forms.CheckBox()
        Me.TCheckBox79 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM78 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT78 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM77 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT77 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM76 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT76 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM75 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT75 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM74 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT74 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM73 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT73 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM72 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT72 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM71 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT71 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM70 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT70 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM69 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT69 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM68 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT68 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM67 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT67 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM66 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT66 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM65 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT65 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM64 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT64 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM63 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT63 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxM62 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT62 = New System.Windows.Forms.CheckBox()
        Me.ChkHeder = New System.Windows.Forms.CheckBox()
        Me.ChkSyobetu = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New NnsTextBox.NnsTextBox()
        Me.txtSyubetu_Nm = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox21 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox22 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox24 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox23 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox28 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox27 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox26 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox25 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox30 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox29 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox40 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox39 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox38 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox37 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox36 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox35 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox34 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox33 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox32 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox31 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox60 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox59 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox58 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox57 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox56 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox55 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox54 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox53 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox52 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox51 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox50 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox49 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox48 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox47 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox46 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox45 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox44 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox43 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox42 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox41 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox20 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox19 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox18 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox17 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox16 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox15 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox14 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox13 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox12 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox11 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox10 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox09 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox08 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox07 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox06 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox05 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox04 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox03 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox02 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox01 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox80 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox79 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox78 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox77 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox76 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox75 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox74 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox73 = New NnsTextBox.NnsTextBox()
        Me.CodeTextBox72 = New NnsTextBox.NnsTextBox()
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
        Me.TagCheckBox101 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel103 = New System.Windows.Forms.Label()
        Me.MarkLabel102 = New System.Windows.Forms.Label()
        Me.MarkLabel101 = New System.Windows.Forms.Label()
        Me.CodeTextBox104 = New NnsTextBox.NnsTextBox()
        Me.MarkCheckBox104 = New System.Windows.Forms.CheckBox()
        Me.TagCheckBox104 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel104 = New System.Windows.Forms.Label()
        Me.txtC105 = New NnsTextBox.NnsTextBox()
        Me.MarkCheckBox105 = New System.Windows.Forms.CheckBox()
        Me.TagCheckBox105 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel105 = New System.Windows.Forms.Label()
        Me.txtC106 = New NnsTextBox.NnsTextBox()
        Me.MarkCheckBox106 = New System.Windows.Forms.CheckBox()
        Me.TagCheckBox106 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel106 = New System.Windows.Forms.Label()
        Me.CodeTextBox107 = New NnsTextBox.NnsTextBox()
        Me.MarkCheckBox107 = New System.Windows.Forms.CheckBox()
        Me.TagCheckBox107 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel107 = New System.Windows.Forms.Label()
        Me.CodeTextBox108 = New NnsTextBox.NnsTextBox()
        Me.MarkCheckBox108 = New System.Windows.Forms.CheckBox()
        Me.TagCheckBox108 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel108 = New System.Windows.Forms.Label()
        Me.txtC109 = New NnsTextBox.NnsTextBox()
        Me.MarkCheckBox109 = New System.Windows.Forms.CheckBox()
        Me.TagCheckBox109 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel109 = New System.Windows.Forms.Label()
        Me.txtC110 = New NnsTextBox.NnsTextBox()
        Me.MarkCheckBox110 = New System.Windows.Forms.CheckBox()
        Me.TagCheckBox110 = New System.Windows.Forms.CheckBox()
        Me.MarkLabel110 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'HeaderLabel1
        '
        Me.HeaderLabel1.AutoEllipsis = True
        Me.HeaderLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HeaderLabel1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HeaderLabel1.Location = New System.Drawing.Point(4, 104)
        Me.HeaderLabel1.Name = "lblH1"
        Me.HeaderLabel1.Size = New System.Drawing.Size(88, 16)
        Me.HeaderLabel1.TabIndex = 2
        Me.HeaderLabel1.Tag = "0"
        Me.HeaderLabel1.Text = "名称 :"
        Me.HeaderLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'MeasureLabel02
        '
        Me.MeasureLabel02.AutoEllipsis = True
        Me.MeasureLabel02.CausesValidation = False
        Me.MeasureLabel02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel02.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel02.Location = New System.Drawing.Point(-4, 186)
        Me.MeasureLabel02.Name = "lblM02"
        Me.MeasureLabel02.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel02.TabIndex = 6
        Me.MeasureLabel02.Tag = "0"
        Me.MeasureLabel02.Text = "名称 :"
        Me.MeasureLabel02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel01
        '
        Me.MeasureLabel01.AutoEllipsis = True
        Me.MeasureLabel01.CausesValidation = False
        Me.MeasureLabel01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel01.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel01.Location = New System.Drawing.Point(530, 133)
        Me.MeasureLabel01.Name = "lblM01"
        Me.MeasureLabel01.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel01.TabIndex = 5
        Me.MeasureLabel01.Tag = "0"
        Me.MeasureLabel01.Text = "名称 :"
        Me.MeasureLabel01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MeasureLabel01.Visible = False
        '
        'MeasureLabel04
        '
        Me.MeasureLabel04.AutoEllipsis = True
        Me.MeasureLabel04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel04.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel04.Location = New System.Drawing.Point(-4, 246)
        Me.MeasureLabel04.Name = "lblM04"
        Me.MeasureLabel04.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel04.TabIndex = 8
        Me.MeasureLabel04.Tag = "0"
        Me.MeasureLabel04.Text = "名称 :"
        Me.MeasureLabel04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel03
        '
        Me.MeasureLabel03.AutoEllipsis = True
        Me.MeasureLabel03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel03.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel03.Location = New System.Drawing.Point(-4, 206)
        Me.MeasureLabel03.Name = "lblM03"
        Me.MeasureLabel03.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel03.TabIndex = 7
        Me.MeasureLabel03.Tag = "0"
        Me.MeasureLabel03.Text = "名称 :"
        Me.MeasureLabel03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel08
        '
        Me.MeasureLabel08.AutoEllipsis = True
        Me.MeasureLabel08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel08.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel08.Location = New System.Drawing.Point(-4, 326)
        Me.MeasureLabel08.Name = "lblM08"
        Me.MeasureLabel08.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel08.TabIndex = 12
        Me.MeasureLabel08.Tag = "0"
        Me.MeasureLabel08.Text = "名称 :"
        Me.MeasureLabel08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel07
        '
        Me.MeasureLabel07.AutoEllipsis = True
        Me.MeasureLabel07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel07.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel07.Location = New System.Drawing.Point(-4, 306)
        Me.MeasureLabel07.Name = "lblM07"
        Me.MeasureLabel07.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel07.TabIndex = 11
        Me.MeasureLabel07.Tag = "0"
        Me.MeasureLabel07.Text = "名称 :"
        Me.MeasureLabel07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel06
        '
        Me.MeasureLabel06.AutoEllipsis = True
        Me.MeasureLabel06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel06.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel06.Location = New System.Drawing.Point(-4, 286)
        Me.MeasureLabel06.Name = "lblM06"
        Me.MeasureLabel06.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel06.TabIndex = 10
        Me.MeasureLabel06.Tag = "0"
        Me.MeasureLabel06.Text = "名称 :"
        Me.MeasureLabel06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel05
        '
        Me.MeasureLabel05.AutoEllipsis = True
        Me.MeasureLabel05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel05.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel05.Location = New System.Drawing.Point(-4, 266)
        Me.MeasureLabel05.Name = "lblM05"
        Me.MeasureLabel05.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel05.TabIndex = 9
        Me.MeasureLabel05.Tag = "0"
        Me.MeasureLabel05.Text = "名称 :"
        Me.MeasureLabel05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel16
        '
        Me.MeasureLabel16.AutoEllipsis = True
        Me.MeasureLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel16.Location = New System.Drawing.Point(-4, 492)
        Me.MeasureLabel16.Name = "lblM16"
        Me.MeasureLabel16.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel16.TabIndex = 20
        Me.MeasureLabel16.Tag = "0"
        Me.MeasureLabel16.Text = "名称 :"
        Me.MeasureLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel15
        '
        Me.MeasureLabel15.AutoEllipsis = True
        Me.MeasureLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel15.Location = New System.Drawing.Point(-4, 472)
        Me.MeasureLabel15.Name = "lblM15"
        Me.MeasureLabel15.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel15.TabIndex = 19
        Me.MeasureLabel15.Tag = "0"
        Me.MeasureLabel15.Text = "名称 :"
        Me.MeasureLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel14
        '
        Me.MeasureLabel14.AutoEllipsis = True
        Me.MeasureLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel14.Location = New System.Drawing.Point(-4, 452)
        Me.MeasureLabel14.Name = "lblM14"
        Me.MeasureLabel14.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel14.TabIndex = 18
        Me.MeasureLabel14.Tag = "0"
        Me.MeasureLabel14.Text = "名称 :"
        Me.MeasureLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel13
        '
        Me.MeasureLabel13.AutoEllipsis = True
        Me.MeasureLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel13.Location = New System.Drawing.Point(-4, 432)
        Me.MeasureLabel13.Name = "lblM13"
        Me.MeasureLabel13.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel13.TabIndex = 17
        Me.MeasureLabel13.Tag = "0"
        Me.MeasureLabel13.Text = "名称 :"
        Me.MeasureLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel12
        '
        Me.MeasureLabel12.AutoEllipsis = True
        Me.MeasureLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel12.Location = New System.Drawing.Point(-4, 412)
        Me.MeasureLabel12.Name = "lblM12"
        Me.MeasureLabel12.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel12.TabIndex = 16
        Me.MeasureLabel12.Tag = "0"
        Me.MeasureLabel12.Text = "名称 :"
        Me.MeasureLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel11
        '
        Me.MeasureLabel11.AutoEllipsis = True
        Me.MeasureLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel11.Location = New System.Drawing.Point(-4, 392)
        Me.MeasureLabel11.Name = "lblM11"
        Me.MeasureLabel11.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel11.TabIndex = 15
        Me.MeasureLabel11.Tag = "0"
        Me.MeasureLabel11.Text = "名称 :"
        Me.MeasureLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel10
        '
        Me.MeasureLabel10.AutoEllipsis = True
        Me.MeasureLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel10.Location = New System.Drawing.Point(-4, 366)
        Me.MeasureLabel10.Name = "lblM10"
        Me.MeasureLabel10.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel10.TabIndex = 14
        Me.MeasureLabel10.Tag = "0"
        Me.MeasureLabel10.Text = "名称 :"
        Me.MeasureLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel09
        '
        Me.MeasureLabel09.AutoEllipsis = True
        Me.MeasureLabel09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel09.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel09.Location = New System.Drawing.Point(-4, 346)
        Me.MeasureLabel09.Name = "lblM09"
        Me.MeasureLabel09.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel09.TabIndex = 13
        Me.MeasureLabel09.Tag = "0"
        Me.MeasureLabel09.Text = "名称 :"
        Me.MeasureLabel09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel20
        '
        Me.MeasureLabel20.AutoEllipsis = True
        Me.MeasureLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel20.Location = New System.Drawing.Point(-4, 572)
        Me.MeasureLabel20.Name = "lblM20"
        Me.MeasureLabel20.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel20.TabIndex = 24
        Me.MeasureLabel20.Tag = "0"
        Me.MeasureLabel20.Text = "名称 :"
        Me.MeasureLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel19
        '
        Me.MeasureLabel19.AutoEllipsis = True
        Me.MeasureLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel19.Location = New System.Drawing.Point(-4, 551)
        Me.MeasureLabel19.Name = "lblM19"
        Me.MeasureLabel19.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel19.TabIndex = 23
        Me.MeasureLabel19.Tag = "0"
        Me.MeasureLabel19.Text = "名称 :"
        Me.MeasureLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel18
        '
        Me.MeasureLabel18.AutoEllipsis = True
        Me.MeasureLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel18.Location = New System.Drawing.Point(-4, 532)
        Me.MeasureLabel18.Name = "lblM18"
        Me.MeasureLabel18.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel18.TabIndex = 22
        Me.MeasureLabel18.Tag = "0"
        Me.MeasureLabel18.Text = "名称 :"
        Me.MeasureLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel17
        '
        Me.MeasureLabel17.AutoEllipsis = True
        Me.MeasureLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel17.Location = New System.Drawing.Point(-4, 512)
        Me.MeasureLabel17.Name = "lblM17"
        Me.MeasureLabel17.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel17.TabIndex = 21
        Me.MeasureLabel17.Tag = "0"
        Me.MeasureLabel17.Text = "名称 :"
        Me.MeasureLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TestCheckBox01
        '
        Me.TestCheckBox01.AutoSize = True
        Me.TestCheckBox01.CausesValidation = False
        Me.TestCheckBox01.Location = New System.Drawing.Point(622, 136)
        Me.TestCheckBox01.Name = "ChkT01"
        Me.TestCheckBox01.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox01.TabIndex = 4
        Me.TestCheckBox01.Tag = "0"
        Me.TestCheckBox01.UseVisualStyleBackColor = True
        Me.TestCheckBox01.Visible = False
        '
        'MeasureCheckBox01
        '
        Me.MeasureCheckBox01.AutoSize = True
        Me.MeasureCheckBox01.CausesValidation = False
        Me.MeasureCheckBox01.Location = New System.Drawing.Point(680, 134)
        Me.MeasureCheckBox01.Name = "ChkM01"
        Me.MeasureCheckBox01.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox01.TabIndex = 6
        Me.MeasureCheckBox01.Tag = "0"
        Me.MeasureCheckBox01.UseVisualStyleBackColor = True
        Me.MeasureCheckBox01.Visible = False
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
        'MeasureCheckBox21
        '
        Me.MeasureCheckBox21.AutoSize = True
        Me.MeasureCheckBox21.Location = New System.Drawing.Point(146, 594)
        Me.MeasureCheckBox21.Name = "ChkM21"
        Me.MeasureCheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox21.TabIndex = 66
        Me.MeasureCheckBox21.Tag = "0"
        Me.MeasureCheckBox21.UseVisualStyleBackColor = True
        Me.MeasureCheckBox21.Visible = False
        '
        'TestCheckBox21
        '
        Me.TestCheckBox21.AutoSize = True
        Me.TestCheckBox21.Location = New System.Drawing.Point(88, 594)
        Me.TestCheckBox21.Name = "ChkT21"
        Me.TestCheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox21.TabIndex = 64
        Me.TestCheckBox21.Tag = "0"
        Me.TestCheckBox21.UseVisualStyleBackColor = True
        '
        'MeasureLabel21
        '
        Me.MeasureLabel21.AutoEllipsis = True
        Me.MeasureLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel21.Location = New System.Drawing.Point(-4, 592)
        Me.MeasureLabel21.Name = "lblM21"
        Me.MeasureLabel21.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel21.TabIndex = 43
        Me.MeasureLabel21.Tag = "0"
        Me.MeasureLabel21.Text = "名称 :"
        Me.MeasureLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'MeasureCheckBox61
        '
        Me.MeasureCheckBox61.AutoSize = True
        Me.MeasureCheckBox61.Location = New System.Drawing.Point(544, 514)
        Me.MeasureCheckBox61.Name = "ChkM61"
        Me.MeasureCheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox61.TabIndex = 187
        Me.MeasureCheckBox61.Tag = "0"
        Me.MeasureCheckBox61.UseVisualStyleBackColor = True
        Me.MeasureCheckBox61.Visible = False
        '
        'TestCheckBox61
        '
        Me.TestCheckBox61.AutoSize = True
        Me.TestCheckBox61.Location = New System.Drawing.Point(488, 514)
        Me.TestCheckBox61.Name = "ChkT61"
        Me.TestCheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox61.TabIndex = 185
        Me.TestCheckBox61.Tag = "0"
        Me.TestCheckBox61.UseVisualStyleBackColor = True
        '
        'MeasureLabel61
        '
        Me.MeasureLabel61.AutoEllipsis = True
        Me.MeasureLabel61.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel61.Location = New System.Drawing.Point(396, 512)
        Me.MeasureLabel61.Name = "lblM61"
        Me.MeasureLabel61.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel61.TabIndex = 50
        Me.MeasureLabel61.Tag = "0"
        Me.MeasureLabel61.Text = "名称 :"
        Me.MeasureLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'MeasureCheckBox41
        '
        Me.MeasureCheckBox41.AutoSize = True
        Me.MeasureCheckBox41.Location = New System.Drawing.Point(342, 553)
        Me.MeasureCheckBox41.Name = "ChkM41"
        Me.MeasureCheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.MeasureCheckBox41.TabIndex = 126
        Me.MeasureCheckBox41.Tag = "0"
        Me.MeasureCheckBox41.UseVisualStyleBackColor = True
        '
        'TestCheckBox41
        '
        Me.TestCheckBox41.AutoSize = True
        Me.TestCheckBox41.Location = New System.Drawing.Point(286, 553)
        Me.TestCheckBox41.Name = "ChkT41"
        Me.TestCheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.TestCheckBox41.TabIndex = 124
        Me.TestCheckBox41.Tag = "0"
        Me.TestCheckBox41.UseVisualStyleBackColor = True
        '
        'MeasureLabel41
        '
        Me.MeasureLabel41.AutoEllipsis = True
        Me.MeasureLabel41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel41.Location = New System.Drawing.Point(194, 551)
        Me.MeasureLabel41.Name = "lblM41"
        Me.MeasureLabel41.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel41.TabIndex = 57
        Me.MeasureLabel41.Tag = "0"
        Me.MeasureLabel41.Text = "名称 :"
        Me.MeasureLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel40
        '
        Me.MeasureLabel40.AutoEllipsis = True
        Me.MeasureLabel40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel40.Location = New System.Drawing.Point(194, 532)
        Me.MeasureLabel40.Name = "lblM40"
        Me.MeasureLabel40.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel40.TabIndex = 82
        Me.MeasureLabel40.Tag = "0"
        Me.MeasureLabel40.Text = "名称 :"
        Me.MeasureLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel39
        '
        Me.MeasureLabel39.AutoEllipsis = True
        Me.MeasureLabel39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel39.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel39.Location = New System.Drawing.Point(194, 512)
        Me.MeasureLabel39.Name = "lblM39"
        Me.MeasureLabel39.Size = New System.Drawing.Size(88, 16)
        Me.MeasureLabel39.TabIndex = 81
        Me.MeasureLabel39.Tag = "0"
        Me.MeasureLabel39.Text = "名称 :"
        Me.MeasureLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MeasureLabel38
        '
        Me.MeasureLabel38.AutoEllipsis = True
        Me.MeasureLabel38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MeasureLabel38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MeasureLabel38.Location = New System.Drawing.Point(194, 492)
        Me.MeasureLabel38.Name = "lblM38"
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
    End Sub


End Class
