Partial Class form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.Room01 = New System.Windows.Forms.TextBox()
        Me.Room02 = New System.Windows.Forms.TextBox()
        Me.Room03 = New System.Windows.Forms.TextBox()
        Me.Room04 = New System.Windows.Forms.TextBox()
        Me.Room05 = New System.Windows.Forms.TextBox()
        Me.Room06 = New System.Windows.Forms.TextBox()
        Me.Room07 = New System.Windows.Forms.TextBox()
        Me.Room08 = New System.Windows.Forms.TextBox()
        Me.Room09 = New System.Windows.Forms.TextBox()
        Me.Room10 = New System.Windows.Forms.TextBox()
        Me.Room11 = New System.Windows.Forms.TextBox()
        Me.Room12 = New System.Windows.Forms.TextBox()
        Me.Room13 = New System.Windows.Forms.TextBox()
        Me.Room14 = New System.Windows.Forms.TextBox()
        Me.Room15 = New System.Windows.Forms.TextBox()
        Me.Room16 = New System.Windows.Forms.TextBox()
        Me.Room17 = New System.Windows.Forms.TextBox()
        Me.Room18 = New System.Windows.Forms.TextBox()
        Me.Room19 = New System.Windows.Forms.TextBox()
        Me.Room20 = New System.Windows.Forms.TextBox()
        Me.Room21 = New System.Windows.Forms.TextBox()
        Me.Room22 = New System.Windows.Forms.TextBox()
        Me.Room23 = New System.Windows.Forms.TextBox()
        Me.Room24 = New System.Windows.Forms.TextBox()
        Me.Room25 = New System.Windows.Forms.TextBox()
        Me.Room26 = New System.Windows.Forms.TextBox()
        Me.Room27 = New System.Windows.Forms.TextBox()
        Me.Room28 = New System.Windows.Forms.TextBox()
        Me.Room29 = New System.Windows.Forms.TextBox()
        Me.Room30 = New System.Windows.Forms.TextBox()
        Me.Room31 = New System.Windows.Forms.TextBox()
        Me.editRoomName = New System.Windows.Forms.TextBox()
        Me.editMobName1 = New System.Windows.Forms.TextBox()
        Me.editEquip1 = New System.Windows.Forms.TextBox()
        Me.editMobPur1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editEquipPur1 = New System.Windows.Forms.TextBox()
        Me.mobLabel1 = New System.Windows.Forms.Label()
        Me.editSkill11 = New System.Windows.Forms.TextBox()
        Me.editSkill31 = New System.Windows.Forms.TextBox()
        Me.editSkill21 = New System.Windows.Forms.TextBox()
        Me.editSkill41 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editSkill42 = New System.Windows.Forms.TextBox()
        Me.editSkill22 = New System.Windows.Forms.TextBox()
        Me.editSkill32 = New System.Windows.Forms.TextBox()
        Me.editSkill12 = New System.Windows.Forms.TextBox()
        Me.mobLabel2 = New System.Windows.Forms.Label()
        Me.editEquipPur2 = New System.Windows.Forms.TextBox()
        Me.editMobPur2 = New System.Windows.Forms.TextBox()
        Me.editEquip2 = New System.Windows.Forms.TextBox()
        Me.editMobName2 = New System.Windows.Forms.TextBox()
        Me.editSkill43 = New System.Windows.Forms.TextBox()
        Me.editSkill23 = New System.Windows.Forms.TextBox()
        Me.editSkill33 = New System.Windows.Forms.TextBox()
        Me.editSkill13 = New System.Windows.Forms.TextBox()
        Me.mobLabel3 = New System.Windows.Forms.Label()
        Me.editEquipPur3 = New System.Windows.Forms.TextBox()
        Me.editMobPur3 = New System.Windows.Forms.TextBox()
        Me.editEquip3 = New System.Windows.Forms.TextBox()
        Me.editMobName3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.searchListBox1 = New System.Windows.Forms.ListBox()
        Me.searchTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RadioButton01 = New System.Windows.Forms.RadioButton()
        Me.RadioButton02 = New System.Windows.Forms.RadioButton()
        Me.RadioButton03 = New System.Windows.Forms.RadioButton()
        Me.RadioButton04 = New System.Windows.Forms.RadioButton()
        Me.RadioButton05 = New System.Windows.Forms.RadioButton()
        Me.RadioButton06 = New System.Windows.Forms.RadioButton()
        Me.RadioButton07 = New System.Windows.Forms.RadioButton()
        Me.RadioButton08 = New System.Windows.Forms.RadioButton()
        Me.RadioButton09 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DebugTextBox = New System.Windows.Forms.TextBox()
        Me.editRoomMemo = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.roomPool1 = New System.Windows.Forms.ListBox()
        Me.freeListBox1 = New System.Windows.Forms.ListBox()
        Me.freeListBox2 = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.freeListBox3 = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.editRoomType = New System.Windows.Forms.Label()
        Me.editDataBaseButton = New System.Windows.Forms.Button()
        Me.roomSSButton = New System.Windows.Forms.Button()
        Me.editSkill44 = New System.Windows.Forms.TextBox()
        Me.editSkill24 = New System.Windows.Forms.TextBox()
        Me.editSkill34 = New System.Windows.Forms.TextBox()
        Me.editSkill14 = New System.Windows.Forms.TextBox()
        Me.mobLabel4 = New System.Windows.Forms.Label()
        Me.editEquipPur4 = New System.Windows.Forms.TextBox()
        Me.editMobPur4 = New System.Windows.Forms.TextBox()
        Me.editEquip4 = New System.Windows.Forms.TextBox()
        Me.editMobName4 = New System.Windows.Forms.TextBox()
        Me.editSkill45 = New System.Windows.Forms.TextBox()
        Me.editSkill25 = New System.Windows.Forms.TextBox()
        Me.editSkill35 = New System.Windows.Forms.TextBox()
        Me.editSkill15 = New System.Windows.Forms.TextBox()
        Me.mobLabel5 = New System.Windows.Forms.Label()
        Me.editEquipPur5 = New System.Windows.Forms.TextBox()
        Me.editMobPur5 = New System.Windows.Forms.TextBox()
        Me.editEquip5 = New System.Windows.Forms.TextBox()
        Me.editMobName5 = New System.Windows.Forms.TextBox()
        Me.maoSkill4 = New System.Windows.Forms.TextBox()
        Me.maoSkill2 = New System.Windows.Forms.TextBox()
        Me.maoSkill3 = New System.Windows.Forms.TextBox()
        Me.maoSkill1 = New System.Windows.Forms.TextBox()
        Me.maoLabel = New System.Windows.Forms.Label()
        Me.maoEquipPur = New System.Windows.Forms.TextBox()
        Me.maoPur = New System.Windows.Forms.TextBox()
        Me.maoEquip = New System.Windows.Forms.TextBox()
        Me.maoName = New System.Windows.Forms.TextBox()
        Me.testButton = New System.Windows.Forms.Button()
        Me.maoSkill5 = New System.Windows.Forms.TextBox()
        Me.typeCheckrm = New System.Windows.Forms.CheckBox()
        Me.typeCheckmb = New System.Windows.Forms.CheckBox()
        Me.typeChecksk = New System.Windows.Forms.CheckBox()
        Me.typeCheckeq = New System.Windows.Forms.CheckBox()
        Me.typeCheckac = New System.Windows.Forms.CheckBox()
        Me.searchButton = New System.Windows.Forms.Button()
        Me.elemCheck1 = New System.Windows.Forms.CheckBox()
        Me.elemCheck2 = New System.Windows.Forms.CheckBox()
        Me.elemCheck4 = New System.Windows.Forms.CheckBox()
        Me.elemCheck3 = New System.Windows.Forms.CheckBox()
        Me.elemCheck5 = New System.Windows.Forms.CheckBox()
        Me.elemCheck6 = New System.Windows.Forms.CheckBox()
        Me.allCheckType = New System.Windows.Forms.CheckBox()
        Me.selectedCaption1 = New System.Windows.Forms.Label()
        Me.editAcc = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.searchTab1 = New System.Windows.Forms.TabControl()
        Me.searchPage1 = New System.Windows.Forms.TabPage()
        Me.elemCheck25 = New System.Windows.Forms.CheckBox()
        Me.elemCheck24 = New System.Windows.Forms.CheckBox()
        Me.elemCheck23 = New System.Windows.Forms.CheckBox()
        Me.elemCheck10 = New System.Windows.Forms.CheckBox()
        Me.elemCheck9 = New System.Windows.Forms.CheckBox()
        Me.elemCheck22 = New System.Windows.Forms.CheckBox()
        Me.elemCheck21 = New System.Windows.Forms.CheckBox()
        Me.elemCheck17 = New System.Windows.Forms.CheckBox()
        Me.elemCheck20 = New System.Windows.Forms.CheckBox()
        Me.elemCheck18 = New System.Windows.Forms.CheckBox()
        Me.elemCheck15 = New System.Windows.Forms.CheckBox()
        Me.elemCheck14 = New System.Windows.Forms.CheckBox()
        Me.elemCheck19 = New System.Windows.Forms.CheckBox()
        Me.elemCheck12 = New System.Windows.Forms.CheckBox()
        Me.elemCheck13 = New System.Windows.Forms.CheckBox()
        Me.elemCheck11 = New System.Windows.Forms.CheckBox()
        Me.elemCheck16 = New System.Windows.Forms.CheckBox()
        Me.elemCheck8 = New System.Windows.Forms.CheckBox()
        Me.elemCheck7 = New System.Windows.Forms.CheckBox()
        Me.searchPage2 = New System.Windows.Forms.TabPage()
        Me.elemCheck51 = New System.Windows.Forms.CheckBox()
        Me.elemCheck50 = New System.Windows.Forms.CheckBox()
        Me.elemCheck49 = New System.Windows.Forms.CheckBox()
        Me.elemCheck48 = New System.Windows.Forms.CheckBox()
        Me.elemCheck47 = New System.Windows.Forms.CheckBox()
        Me.elemCheck46 = New System.Windows.Forms.CheckBox()
        Me.elemCheck45 = New System.Windows.Forms.CheckBox()
        Me.elemCheck44 = New System.Windows.Forms.CheckBox()
        Me.elemCheck43 = New System.Windows.Forms.CheckBox()
        Me.elemCheck42 = New System.Windows.Forms.CheckBox()
        Me.elemCheck41 = New System.Windows.Forms.CheckBox()
        Me.elemCheck40 = New System.Windows.Forms.CheckBox()
        Me.elemCheck39 = New System.Windows.Forms.CheckBox()
        Me.elemCheck38 = New System.Windows.Forms.CheckBox()
        Me.elemCheck37 = New System.Windows.Forms.CheckBox()
        Me.elemCheck36 = New System.Windows.Forms.CheckBox()
        Me.elemCheck35 = New System.Windows.Forms.CheckBox()
        Me.elemCheck34 = New System.Windows.Forms.CheckBox()
        Me.elemCheck33 = New System.Windows.Forms.CheckBox()
        Me.elemCheck32 = New System.Windows.Forms.CheckBox()
        Me.elemCheck31 = New System.Windows.Forms.CheckBox()
        Me.elemCheck30 = New System.Windows.Forms.CheckBox()
        Me.elemCheck29 = New System.Windows.Forms.CheckBox()
        Me.elemCheck27 = New System.Windows.Forms.CheckBox()
        Me.elemCheck28 = New System.Windows.Forms.CheckBox()
        Me.elemCheck26 = New System.Windows.Forms.CheckBox()
        Me.searchPage3 = New System.Windows.Forms.TabPage()
        Me.elemCheck69 = New System.Windows.Forms.CheckBox()
        Me.elemCheck68 = New System.Windows.Forms.CheckBox()
        Me.elemCheck92 = New System.Windows.Forms.CheckBox()
        Me.elemCheck67 = New System.Windows.Forms.CheckBox()
        Me.elemCheck65 = New System.Windows.Forms.CheckBox()
        Me.elemCheck91 = New System.Windows.Forms.CheckBox()
        Me.elemCheck66 = New System.Windows.Forms.CheckBox()
        Me.elemCheck63 = New System.Windows.Forms.CheckBox()
        Me.elemCheck62 = New System.Windows.Forms.CheckBox()
        Me.elemCheck61 = New System.Windows.Forms.CheckBox()
        Me.elemCheck60 = New System.Windows.Forms.CheckBox()
        Me.elemCheck59 = New System.Windows.Forms.CheckBox()
        Me.elemCheck58 = New System.Windows.Forms.CheckBox()
        Me.elemCheck57 = New System.Windows.Forms.CheckBox()
        Me.elemCheck56 = New System.Windows.Forms.CheckBox()
        Me.elemCheck55 = New System.Windows.Forms.CheckBox()
        Me.elemCheck54 = New System.Windows.Forms.CheckBox()
        Me.elemCheck53 = New System.Windows.Forms.CheckBox()
        Me.elemCheck52 = New System.Windows.Forms.CheckBox()
        Me.searchPage4 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.elemCheck90 = New System.Windows.Forms.CheckBox()
        Me.elemCheck71 = New System.Windows.Forms.CheckBox()
        Me.elemCheck88 = New System.Windows.Forms.CheckBox()
        Me.elemCheck64 = New System.Windows.Forms.CheckBox()
        Me.elemCheck89 = New System.Windows.Forms.CheckBox()
        Me.elemCheck70 = New System.Windows.Forms.CheckBox()
        Me.elemCheck87 = New System.Windows.Forms.CheckBox()
        Me.elemCheck86 = New System.Windows.Forms.CheckBox()
        Me.elemCheck85 = New System.Windows.Forms.CheckBox()
        Me.elemCheck84 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.elemCheck83 = New System.Windows.Forms.CheckBox()
        Me.elemCheck82 = New System.Windows.Forms.CheckBox()
        Me.elemCheck81 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.elemCheck80 = New System.Windows.Forms.CheckBox()
        Me.elemCheck79 = New System.Windows.Forms.CheckBox()
        Me.elemCheck77 = New System.Windows.Forms.CheckBox()
        Me.elemCheck76 = New System.Windows.Forms.CheckBox()
        Me.elemCheck75 = New System.Windows.Forms.CheckBox()
        Me.elemCheck74 = New System.Windows.Forms.CheckBox()
        Me.elemCheck73 = New System.Windows.Forms.CheckBox()
        Me.elemCheck72 = New System.Windows.Forms.CheckBox()
        Me.elemCheck78 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pickelBox = New System.Windows.Forms.DomainUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.scopUpper = New System.Windows.Forms.CheckBox()
        Me.scopDowner = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.dunSSButton = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.openSSfolderButton = New System.Windows.Forms.Button()
        Me.saveQRButton = New System.Windows.Forms.Button()
        Me.loadQRButton = New System.Windows.Forms.Button()
        Me.debugTextBox2 = New System.Windows.Forms.TextBox()
        Me.loadTXButton = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tipsHowTo = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.resetButton = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.captionCheck = New System.Windows.Forms.CheckBox()
        Me.tipsCaptionCheck = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipsUnImp = New System.Windows.Forms.ToolTip(Me.components)
        Me.saveTextBox = New System.Windows.Forms.TextBox()
        Me.codeClearButton = New System.Windows.Forms.Button()
        Me.codeCopyButton = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.searchTab1.SuspendLayout()
        Me.searchPage1.SuspendLayout()
        Me.searchPage2.SuspendLayout()
        Me.searchPage3.SuspendLayout()
        Me.searchPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Room01
        '
        Me.Room01.AllowDrop = True
        Me.Room01.Location = New System.Drawing.Point(141, 68)
        Me.Room01.Multiline = True
        Me.Room01.Name = "Room01"
        Me.Room01.Size = New System.Drawing.Size(120, 120)
        Me.Room01.TabIndex = 0
        '
        'Room02
        '
        Me.Room02.AllowDrop = True
        Me.Room02.Location = New System.Drawing.Point(266, 68)
        Me.Room02.Multiline = True
        Me.Room02.Name = "Room02"
        Me.Room02.Size = New System.Drawing.Size(120, 120)
        Me.Room02.TabIndex = 1
        '
        'Room03
        '
        Me.Room03.AllowDrop = True
        Me.Room03.Location = New System.Drawing.Point(391, 68)
        Me.Room03.Multiline = True
        Me.Room03.Name = "Room03"
        Me.Room03.Size = New System.Drawing.Size(120, 120)
        Me.Room03.TabIndex = 2
        '
        'Room04
        '
        Me.Room04.AllowDrop = True
        Me.Room04.Location = New System.Drawing.Point(516, 68)
        Me.Room04.Multiline = True
        Me.Room04.Name = "Room04"
        Me.Room04.Size = New System.Drawing.Size(120, 120)
        Me.Room04.TabIndex = 3
        '
        'Room05
        '
        Me.Room05.AllowDrop = True
        Me.Room05.Location = New System.Drawing.Point(641, 68)
        Me.Room05.Multiline = True
        Me.Room05.Name = "Room05"
        Me.Room05.Size = New System.Drawing.Size(120, 120)
        Me.Room05.TabIndex = 4
        '
        'Room06
        '
        Me.Room06.AllowDrop = True
        Me.Room06.Location = New System.Drawing.Point(766, 68)
        Me.Room06.Multiline = True
        Me.Room06.Name = "Room06"
        Me.Room06.Size = New System.Drawing.Size(120, 120)
        Me.Room06.TabIndex = 5
        '
        'Room07
        '
        Me.Room07.AllowDrop = True
        Me.Room07.Location = New System.Drawing.Point(141, 193)
        Me.Room07.Multiline = True
        Me.Room07.Name = "Room07"
        Me.Room07.Size = New System.Drawing.Size(120, 120)
        Me.Room07.TabIndex = 6
        '
        'Room08
        '
        Me.Room08.AllowDrop = True
        Me.Room08.Location = New System.Drawing.Point(266, 193)
        Me.Room08.Multiline = True
        Me.Room08.Name = "Room08"
        Me.Room08.Size = New System.Drawing.Size(120, 120)
        Me.Room08.TabIndex = 7
        '
        'Room09
        '
        Me.Room09.AllowDrop = True
        Me.Room09.Location = New System.Drawing.Point(391, 193)
        Me.Room09.Multiline = True
        Me.Room09.Name = "Room09"
        Me.Room09.Size = New System.Drawing.Size(120, 120)
        Me.Room09.TabIndex = 8
        '
        'Room10
        '
        Me.Room10.AllowDrop = True
        Me.Room10.Location = New System.Drawing.Point(516, 193)
        Me.Room10.Multiline = True
        Me.Room10.Name = "Room10"
        Me.Room10.Size = New System.Drawing.Size(120, 120)
        Me.Room10.TabIndex = 9
        '
        'Room11
        '
        Me.Room11.AllowDrop = True
        Me.Room11.Location = New System.Drawing.Point(641, 193)
        Me.Room11.Multiline = True
        Me.Room11.Name = "Room11"
        Me.Room11.Size = New System.Drawing.Size(120, 120)
        Me.Room11.TabIndex = 10
        '
        'Room12
        '
        Me.Room12.AllowDrop = True
        Me.Room12.Location = New System.Drawing.Point(766, 193)
        Me.Room12.Multiline = True
        Me.Room12.Name = "Room12"
        Me.Room12.Size = New System.Drawing.Size(120, 120)
        Me.Room12.TabIndex = 11
        '
        'Room13
        '
        Me.Room13.AllowDrop = True
        Me.Room13.Location = New System.Drawing.Point(141, 318)
        Me.Room13.Multiline = True
        Me.Room13.Name = "Room13"
        Me.Room13.Size = New System.Drawing.Size(120, 120)
        Me.Room13.TabIndex = 12
        '
        'Room14
        '
        Me.Room14.AllowDrop = True
        Me.Room14.Location = New System.Drawing.Point(266, 318)
        Me.Room14.Multiline = True
        Me.Room14.Name = "Room14"
        Me.Room14.Size = New System.Drawing.Size(120, 120)
        Me.Room14.TabIndex = 13
        '
        'Room15
        '
        Me.Room15.AllowDrop = True
        Me.Room15.Location = New System.Drawing.Point(391, 318)
        Me.Room15.Multiline = True
        Me.Room15.Name = "Room15"
        Me.Room15.Size = New System.Drawing.Size(120, 120)
        Me.Room15.TabIndex = 14
        '
        'Room16
        '
        Me.Room16.AllowDrop = True
        Me.Room16.Location = New System.Drawing.Point(516, 318)
        Me.Room16.Multiline = True
        Me.Room16.Name = "Room16"
        Me.Room16.Size = New System.Drawing.Size(120, 120)
        Me.Room16.TabIndex = 15
        '
        'Room17
        '
        Me.Room17.AllowDrop = True
        Me.Room17.Location = New System.Drawing.Point(641, 318)
        Me.Room17.Multiline = True
        Me.Room17.Name = "Room17"
        Me.Room17.Size = New System.Drawing.Size(120, 120)
        Me.Room17.TabIndex = 16
        '
        'Room18
        '
        Me.Room18.AllowDrop = True
        Me.Room18.Location = New System.Drawing.Point(766, 318)
        Me.Room18.Multiline = True
        Me.Room18.Name = "Room18"
        Me.Room18.Size = New System.Drawing.Size(120, 120)
        Me.Room18.TabIndex = 17
        '
        'Room19
        '
        Me.Room19.AllowDrop = True
        Me.Room19.Location = New System.Drawing.Point(141, 444)
        Me.Room19.Multiline = True
        Me.Room19.Name = "Room19"
        Me.Room19.Size = New System.Drawing.Size(120, 120)
        Me.Room19.TabIndex = 18
        '
        'Room20
        '
        Me.Room20.AllowDrop = True
        Me.Room20.Location = New System.Drawing.Point(266, 444)
        Me.Room20.Multiline = True
        Me.Room20.Name = "Room20"
        Me.Room20.Size = New System.Drawing.Size(120, 120)
        Me.Room20.TabIndex = 19
        '
        'Room21
        '
        Me.Room21.AllowDrop = True
        Me.Room21.Location = New System.Drawing.Point(391, 444)
        Me.Room21.Multiline = True
        Me.Room21.Name = "Room21"
        Me.Room21.Size = New System.Drawing.Size(120, 120)
        Me.Room21.TabIndex = 20
        '
        'Room22
        '
        Me.Room22.AllowDrop = True
        Me.Room22.Location = New System.Drawing.Point(516, 444)
        Me.Room22.Multiline = True
        Me.Room22.Name = "Room22"
        Me.Room22.Size = New System.Drawing.Size(120, 120)
        Me.Room22.TabIndex = 21
        '
        'Room23
        '
        Me.Room23.AllowDrop = True
        Me.Room23.Location = New System.Drawing.Point(641, 444)
        Me.Room23.Multiline = True
        Me.Room23.Name = "Room23"
        Me.Room23.Size = New System.Drawing.Size(120, 120)
        Me.Room23.TabIndex = 22
        '
        'Room24
        '
        Me.Room24.AllowDrop = True
        Me.Room24.Location = New System.Drawing.Point(766, 444)
        Me.Room24.Multiline = True
        Me.Room24.Name = "Room24"
        Me.Room24.Size = New System.Drawing.Size(120, 120)
        Me.Room24.TabIndex = 23
        '
        'Room25
        '
        Me.Room25.AllowDrop = True
        Me.Room25.Location = New System.Drawing.Point(141, 570)
        Me.Room25.Multiline = True
        Me.Room25.Name = "Room25"
        Me.Room25.Size = New System.Drawing.Size(120, 120)
        Me.Room25.TabIndex = 24
        '
        'Room26
        '
        Me.Room26.AllowDrop = True
        Me.Room26.Location = New System.Drawing.Point(266, 570)
        Me.Room26.Multiline = True
        Me.Room26.Name = "Room26"
        Me.Room26.Size = New System.Drawing.Size(120, 120)
        Me.Room26.TabIndex = 25
        '
        'Room27
        '
        Me.Room27.AllowDrop = True
        Me.Room27.Location = New System.Drawing.Point(391, 570)
        Me.Room27.Multiline = True
        Me.Room27.Name = "Room27"
        Me.Room27.Size = New System.Drawing.Size(120, 120)
        Me.Room27.TabIndex = 26
        '
        'Room28
        '
        Me.Room28.AllowDrop = True
        Me.Room28.Location = New System.Drawing.Point(516, 570)
        Me.Room28.Multiline = True
        Me.Room28.Name = "Room28"
        Me.Room28.Size = New System.Drawing.Size(120, 120)
        Me.Room28.TabIndex = 27
        '
        'Room29
        '
        Me.Room29.AllowDrop = True
        Me.Room29.Location = New System.Drawing.Point(641, 570)
        Me.Room29.Multiline = True
        Me.Room29.Name = "Room29"
        Me.Room29.Size = New System.Drawing.Size(120, 120)
        Me.Room29.TabIndex = 28
        '
        'Room30
        '
        Me.Room30.AllowDrop = True
        Me.Room30.Location = New System.Drawing.Point(766, 570)
        Me.Room30.Multiline = True
        Me.Room30.Name = "Room30"
        Me.Room30.Size = New System.Drawing.Size(120, 120)
        Me.Room30.TabIndex = 29
        '
        'Room31
        '
        Me.Room31.AllowDrop = True
        Me.Room31.Location = New System.Drawing.Point(15, 318)
        Me.Room31.Multiline = True
        Me.Room31.Name = "Room31"
        Me.Room31.Size = New System.Drawing.Size(120, 120)
        Me.Room31.TabIndex = 30
        '
        'editRoomName
        '
        Me.editRoomName.AllowDrop = True
        Me.editRoomName.Location = New System.Drawing.Point(926, 83)
        Me.editRoomName.Name = "editRoomName"
        Me.editRoomName.Size = New System.Drawing.Size(119, 19)
        Me.editRoomName.TabIndex = 31
        '
        'editMobName1
        '
        Me.editMobName1.AllowDrop = True
        Me.editMobName1.Location = New System.Drawing.Point(926, 130)
        Me.editMobName1.Name = "editMobName1"
        Me.editMobName1.Size = New System.Drawing.Size(119, 19)
        Me.editMobName1.TabIndex = 32
        Me.editMobName1.Tag = "mob1"
        '
        'editEquip1
        '
        Me.editEquip1.AllowDrop = True
        Me.editEquip1.Location = New System.Drawing.Point(957, 155)
        Me.editEquip1.Name = "editEquip1"
        Me.editEquip1.Size = New System.Drawing.Size(88, 19)
        Me.editEquip1.TabIndex = 33
        Me.editEquip1.Tag = "mob1-2"
        '
        'editMobPur1
        '
        Me.editMobPur1.AllowDrop = True
        Me.editMobPur1.Location = New System.Drawing.Point(1051, 130)
        Me.editMobPur1.Name = "editMobPur1"
        Me.editMobPur1.Size = New System.Drawing.Size(167, 19)
        Me.editMobPur1.TabIndex = 34
        Me.editMobPur1.Tag = "mob1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(924, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "名前"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1049, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 12)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "役割や狙い"
        '
        'editEquipPur1
        '
        Me.editEquipPur1.AllowDrop = True
        Me.editEquipPur1.Location = New System.Drawing.Point(1051, 155)
        Me.editEquipPur1.Name = "editEquipPur1"
        Me.editEquipPur1.Size = New System.Drawing.Size(167, 19)
        Me.editEquipPur1.TabIndex = 37
        Me.editEquipPur1.Tag = "mob1-2"
        '
        'mobLabel1
        '
        Me.mobLabel1.AutoSize = True
        Me.mobLabel1.Location = New System.Drawing.Point(924, 158)
        Me.mobLabel1.Name = "mobLabel1"
        Me.mobLabel1.Size = New System.Drawing.Size(29, 12)
        Me.mobLabel1.TabIndex = 38
        Me.mobLabel1.Tag = "mob1-2"
        Me.mobLabel1.Text = "装備"
        '
        'editSkill11
        '
        Me.editSkill11.AllowDrop = True
        Me.editSkill11.Location = New System.Drawing.Point(1224, 130)
        Me.editSkill11.Name = "editSkill11"
        Me.editSkill11.Size = New System.Drawing.Size(100, 19)
        Me.editSkill11.TabIndex = 39
        Me.editSkill11.Tag = "mob1"
        '
        'editSkill31
        '
        Me.editSkill31.AllowDrop = True
        Me.editSkill31.Location = New System.Drawing.Point(1224, 155)
        Me.editSkill31.Name = "editSkill31"
        Me.editSkill31.Size = New System.Drawing.Size(100, 19)
        Me.editSkill31.TabIndex = 40
        Me.editSkill31.Tag = "mob1-2"
        '
        'editSkill21
        '
        Me.editSkill21.AllowDrop = True
        Me.editSkill21.Location = New System.Drawing.Point(1330, 130)
        Me.editSkill21.Name = "editSkill21"
        Me.editSkill21.Size = New System.Drawing.Size(100, 19)
        Me.editSkill21.TabIndex = 41
        Me.editSkill21.Tag = "mob1"
        '
        'editSkill41
        '
        Me.editSkill41.AllowDrop = True
        Me.editSkill41.Location = New System.Drawing.Point(1330, 155)
        Me.editSkill41.Name = "editSkill41"
        Me.editSkill41.Size = New System.Drawing.Size(100, 19)
        Me.editSkill41.TabIndex = 42
        Me.editSkill41.Tag = "mob1-2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1222, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 12)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "汎用スキル"
        '
        'editSkill42
        '
        Me.editSkill42.AllowDrop = True
        Me.editSkill42.Location = New System.Drawing.Point(1330, 215)
        Me.editSkill42.Name = "editSkill42"
        Me.editSkill42.Size = New System.Drawing.Size(100, 19)
        Me.editSkill42.TabIndex = 52
        Me.editSkill42.Tag = "mob2-2"
        '
        'editSkill22
        '
        Me.editSkill22.AllowDrop = True
        Me.editSkill22.Location = New System.Drawing.Point(1330, 190)
        Me.editSkill22.Name = "editSkill22"
        Me.editSkill22.Size = New System.Drawing.Size(100, 19)
        Me.editSkill22.TabIndex = 51
        Me.editSkill22.Tag = "mob2"
        '
        'editSkill32
        '
        Me.editSkill32.AllowDrop = True
        Me.editSkill32.Location = New System.Drawing.Point(1224, 215)
        Me.editSkill32.Name = "editSkill32"
        Me.editSkill32.Size = New System.Drawing.Size(100, 19)
        Me.editSkill32.TabIndex = 50
        Me.editSkill32.Tag = "mob2-2"
        '
        'editSkill12
        '
        Me.editSkill12.AllowDrop = True
        Me.editSkill12.Location = New System.Drawing.Point(1224, 190)
        Me.editSkill12.Name = "editSkill12"
        Me.editSkill12.Size = New System.Drawing.Size(100, 19)
        Me.editSkill12.TabIndex = 49
        Me.editSkill12.Tag = "mob2"
        '
        'mobLabel2
        '
        Me.mobLabel2.AutoSize = True
        Me.mobLabel2.Location = New System.Drawing.Point(924, 218)
        Me.mobLabel2.Name = "mobLabel2"
        Me.mobLabel2.Size = New System.Drawing.Size(29, 12)
        Me.mobLabel2.TabIndex = 48
        Me.mobLabel2.Tag = "mob2-2"
        Me.mobLabel2.Text = "装備"
        '
        'editEquipPur2
        '
        Me.editEquipPur2.AllowDrop = True
        Me.editEquipPur2.Location = New System.Drawing.Point(1051, 215)
        Me.editEquipPur2.Name = "editEquipPur2"
        Me.editEquipPur2.Size = New System.Drawing.Size(167, 19)
        Me.editEquipPur2.TabIndex = 47
        Me.editEquipPur2.Tag = "mob2-2"
        '
        'editMobPur2
        '
        Me.editMobPur2.AllowDrop = True
        Me.editMobPur2.Location = New System.Drawing.Point(1051, 190)
        Me.editMobPur2.Name = "editMobPur2"
        Me.editMobPur2.Size = New System.Drawing.Size(167, 19)
        Me.editMobPur2.TabIndex = 46
        Me.editMobPur2.Tag = "mob2"
        '
        'editEquip2
        '
        Me.editEquip2.AllowDrop = True
        Me.editEquip2.Location = New System.Drawing.Point(957, 215)
        Me.editEquip2.Name = "editEquip2"
        Me.editEquip2.Size = New System.Drawing.Size(88, 19)
        Me.editEquip2.TabIndex = 45
        Me.editEquip2.Tag = "mob2-2"
        '
        'editMobName2
        '
        Me.editMobName2.AllowDrop = True
        Me.editMobName2.Location = New System.Drawing.Point(926, 190)
        Me.editMobName2.Name = "editMobName2"
        Me.editMobName2.Size = New System.Drawing.Size(119, 19)
        Me.editMobName2.TabIndex = 44
        Me.editMobName2.Tag = "mob2"
        '
        'editSkill43
        '
        Me.editSkill43.AllowDrop = True
        Me.editSkill43.Location = New System.Drawing.Point(1330, 275)
        Me.editSkill43.Name = "editSkill43"
        Me.editSkill43.Size = New System.Drawing.Size(100, 19)
        Me.editSkill43.TabIndex = 61
        Me.editSkill43.Tag = "mob3-2"
        '
        'editSkill23
        '
        Me.editSkill23.AllowDrop = True
        Me.editSkill23.Location = New System.Drawing.Point(1330, 250)
        Me.editSkill23.Name = "editSkill23"
        Me.editSkill23.Size = New System.Drawing.Size(100, 19)
        Me.editSkill23.TabIndex = 60
        Me.editSkill23.Tag = "mob3"
        '
        'editSkill33
        '
        Me.editSkill33.AllowDrop = True
        Me.editSkill33.Location = New System.Drawing.Point(1224, 275)
        Me.editSkill33.Name = "editSkill33"
        Me.editSkill33.Size = New System.Drawing.Size(100, 19)
        Me.editSkill33.TabIndex = 59
        Me.editSkill33.Tag = "mob3-2"
        '
        'editSkill13
        '
        Me.editSkill13.AllowDrop = True
        Me.editSkill13.Location = New System.Drawing.Point(1224, 250)
        Me.editSkill13.Name = "editSkill13"
        Me.editSkill13.Size = New System.Drawing.Size(100, 19)
        Me.editSkill13.TabIndex = 58
        Me.editSkill13.Tag = "mob3"
        '
        'mobLabel3
        '
        Me.mobLabel3.AutoSize = True
        Me.mobLabel3.Location = New System.Drawing.Point(924, 278)
        Me.mobLabel3.Name = "mobLabel3"
        Me.mobLabel3.Size = New System.Drawing.Size(29, 12)
        Me.mobLabel3.TabIndex = 57
        Me.mobLabel3.Tag = "mob3-2"
        Me.mobLabel3.Text = "装備"
        '
        'editEquipPur3
        '
        Me.editEquipPur3.AllowDrop = True
        Me.editEquipPur3.Location = New System.Drawing.Point(1051, 275)
        Me.editEquipPur3.Name = "editEquipPur3"
        Me.editEquipPur3.Size = New System.Drawing.Size(167, 19)
        Me.editEquipPur3.TabIndex = 56
        Me.editEquipPur3.Tag = "mob3-2"
        '
        'editMobPur3
        '
        Me.editMobPur3.AllowDrop = True
        Me.editMobPur3.Location = New System.Drawing.Point(1051, 250)
        Me.editMobPur3.Name = "editMobPur3"
        Me.editMobPur3.Size = New System.Drawing.Size(167, 19)
        Me.editMobPur3.TabIndex = 55
        Me.editMobPur3.Tag = "mob3"
        '
        'editEquip3
        '
        Me.editEquip3.AllowDrop = True
        Me.editEquip3.Location = New System.Drawing.Point(957, 275)
        Me.editEquip3.Name = "editEquip3"
        Me.editEquip3.Size = New System.Drawing.Size(88, 19)
        Me.editEquip3.TabIndex = 54
        Me.editEquip3.Tag = "mob3-2"
        '
        'editMobName3
        '
        Me.editMobName3.AllowDrop = True
        Me.editMobName3.Location = New System.Drawing.Point(926, 250)
        Me.editMobName3.Name = "editMobName3"
        Me.editMobName3.Size = New System.Drawing.Size(119, 19)
        Me.editMobName3.TabIndex = 53
        Me.editMobName3.Tag = "mob3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(924, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = "部屋"
        '
        'searchListBox1
        '
        Me.searchListBox1.FormattingEnabled = True
        Me.searchListBox1.ItemHeight = 12
        Me.searchListBox1.Items.AddRange(New Object() {"舞姫", "死の魔女", "オーバースピード", "熟練", "アタッカー", "バッファー"})
        Me.searchListBox1.Location = New System.Drawing.Point(926, 523)
        Me.searchListBox1.Name = "searchListBox1"
        Me.searchListBox1.Size = New System.Drawing.Size(120, 172)
        Me.searchListBox1.TabIndex = 63
        Me.searchListBox1.Tag = "editHelperObj2-2"
        '
        'searchTextBox1
        '
        Me.searchTextBox1.Location = New System.Drawing.Point(926, 498)
        Me.searchTextBox1.Name = "searchTextBox1"
        Me.searchTextBox1.Size = New System.Drawing.Size(119, 19)
        Me.searchTextBox1.TabIndex = 64
        Me.searchTextBox1.Tag = "editHelperObj2-1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(924, 483)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 65
        Me.Label8.Tag = "editHelperLabel2-1"
        Me.Label8.Text = "検索"
        '
        'RadioButton01
        '
        Me.RadioButton01.AutoSize = True
        Me.RadioButton01.Location = New System.Drawing.Point(225, 69)
        Me.RadioButton01.Name = "RadioButton01"
        Me.RadioButton01.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton01.TabIndex = 66
        Me.RadioButton01.Text = "01"
        Me.RadioButton01.UseVisualStyleBackColor = True
        '
        'RadioButton02
        '
        Me.RadioButton02.AutoSize = True
        Me.RadioButton02.Location = New System.Drawing.Point(350, 69)
        Me.RadioButton02.Name = "RadioButton02"
        Me.RadioButton02.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton02.TabIndex = 67
        Me.RadioButton02.Text = "02"
        Me.RadioButton02.UseVisualStyleBackColor = True
        '
        'RadioButton03
        '
        Me.RadioButton03.AutoSize = True
        Me.RadioButton03.Location = New System.Drawing.Point(475, 69)
        Me.RadioButton03.Name = "RadioButton03"
        Me.RadioButton03.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton03.TabIndex = 68
        Me.RadioButton03.Text = "03"
        Me.RadioButton03.UseVisualStyleBackColor = True
        '
        'RadioButton04
        '
        Me.RadioButton04.AutoSize = True
        Me.RadioButton04.Location = New System.Drawing.Point(600, 69)
        Me.RadioButton04.Name = "RadioButton04"
        Me.RadioButton04.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton04.TabIndex = 69
        Me.RadioButton04.Text = "04"
        Me.RadioButton04.UseVisualStyleBackColor = True
        '
        'RadioButton05
        '
        Me.RadioButton05.AutoSize = True
        Me.RadioButton05.Location = New System.Drawing.Point(725, 69)
        Me.RadioButton05.Name = "RadioButton05"
        Me.RadioButton05.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton05.TabIndex = 70
        Me.RadioButton05.Text = "05"
        Me.RadioButton05.UseVisualStyleBackColor = True
        '
        'RadioButton06
        '
        Me.RadioButton06.AutoSize = True
        Me.RadioButton06.Location = New System.Drawing.Point(850, 69)
        Me.RadioButton06.Name = "RadioButton06"
        Me.RadioButton06.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton06.TabIndex = 71
        Me.RadioButton06.Text = "06"
        Me.RadioButton06.UseVisualStyleBackColor = True
        '
        'RadioButton07
        '
        Me.RadioButton07.AutoSize = True
        Me.RadioButton07.Location = New System.Drawing.Point(225, 194)
        Me.RadioButton07.Name = "RadioButton07"
        Me.RadioButton07.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton07.TabIndex = 72
        Me.RadioButton07.Text = "07"
        Me.RadioButton07.UseVisualStyleBackColor = True
        '
        'RadioButton08
        '
        Me.RadioButton08.AutoSize = True
        Me.RadioButton08.Location = New System.Drawing.Point(350, 194)
        Me.RadioButton08.Name = "RadioButton08"
        Me.RadioButton08.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton08.TabIndex = 73
        Me.RadioButton08.Text = "08"
        Me.RadioButton08.UseVisualStyleBackColor = True
        '
        'RadioButton09
        '
        Me.RadioButton09.AutoSize = True
        Me.RadioButton09.Location = New System.Drawing.Point(475, 194)
        Me.RadioButton09.Name = "RadioButton09"
        Me.RadioButton09.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton09.TabIndex = 74
        Me.RadioButton09.Text = "09"
        Me.RadioButton09.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(600, 194)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton10.TabIndex = 75
        Me.RadioButton10.Text = "10"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(725, 194)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton11.TabIndex = 76
        Me.RadioButton11.Text = "11"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(850, 194)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton12.TabIndex = 77
        Me.RadioButton12.Text = "12"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(225, 319)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton13.TabIndex = 78
        Me.RadioButton13.Text = "13"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(350, 319)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton14.TabIndex = 79
        Me.RadioButton14.Text = "14"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(475, 320)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton15.TabIndex = 80
        Me.RadioButton15.Text = "15"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(600, 319)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton16.TabIndex = 81
        Me.RadioButton16.Text = "16"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(725, 320)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton17.TabIndex = 82
        Me.RadioButton17.Text = "17"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Location = New System.Drawing.Point(849, 319)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton18.TabIndex = 83
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "18"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(225, 445)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton19.TabIndex = 84
        Me.RadioButton19.Text = "19"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(350, 445)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton20.TabIndex = 85
        Me.RadioButton20.Text = "20"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(475, 445)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton21.TabIndex = 86
        Me.RadioButton21.Text = "21"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(600, 445)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton22.TabIndex = 87
        Me.RadioButton22.Text = "22"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(725, 445)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton23.TabIndex = 88
        Me.RadioButton23.Text = "23"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(850, 445)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton24.TabIndex = 89
        Me.RadioButton24.Text = "24"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(225, 571)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton25.TabIndex = 90
        Me.RadioButton25.Text = "25"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(350, 571)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton26.TabIndex = 91
        Me.RadioButton26.Text = "26"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(475, 571)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton27.TabIndex = 92
        Me.RadioButton27.Text = "27"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(600, 571)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton28.TabIndex = 93
        Me.RadioButton28.Text = "28"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(725, 571)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton29.TabIndex = 94
        Me.RadioButton29.Text = "29"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(850, 571)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton30.TabIndex = 95
        Me.RadioButton30.Text = "30"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(99, 319)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton31.TabIndex = 96
        Me.RadioButton31.Text = "31"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(892, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 622)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "←保存←"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DebugTextBox
        '
        Me.DebugTextBox.Location = New System.Drawing.Point(642, 160)
        Me.DebugTextBox.Multiline = True
        Me.DebugTextBox.Name = "DebugTextBox"
        Me.DebugTextBox.Size = New System.Drawing.Size(242, 427)
        Me.DebugTextBox.TabIndex = 98
        Me.DebugTextBox.Tag = ""
        Me.DebugTextBox.Text = "debugTextBox"
        Me.DebugTextBox.Visible = False
        '
        'editRoomMemo
        '
        Me.editRoomMemo.AllowDrop = True
        Me.editRoomMemo.Location = New System.Drawing.Point(1165, 83)
        Me.editRoomMemo.Name = "editRoomMemo"
        Me.editRoomMemo.Size = New System.Drawing.Size(265, 19)
        Me.editRoomMemo.TabIndex = 99
        Me.editRoomMemo.Tag = "editHelper-Obj1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1163, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 12)
        Me.Label9.TabIndex = 100
        Me.Label9.Tag = "editHelper-Label1"
        Me.Label9.Text = "Memo"
        '
        'roomPool1
        '
        Me.roomPool1.AllowDrop = True
        Me.roomPool1.Enabled = False
        Me.roomPool1.FormattingEnabled = True
        Me.roomPool1.ItemHeight = 12
        Me.roomPool1.Location = New System.Drawing.Point(1305, 338)
        Me.roomPool1.Name = "roomPool1"
        Me.roomPool1.Size = New System.Drawing.Size(125, 136)
        Me.roomPool1.TabIndex = 101
        Me.roomPool1.Tag = "editHelperObj1"
        '
        'freeListBox1
        '
        Me.freeListBox1.AllowDrop = True
        Me.freeListBox1.FormattingEnabled = True
        Me.freeListBox1.ItemHeight = 12
        Me.freeListBox1.Items.AddRange(New Object() {"絶対者", "プリズム", "ビッグバン", "白霜", "死の波", "死体の車輪", "監獄", "祭壇"})
        Me.freeListBox1.Location = New System.Drawing.Point(926, 338)
        Me.freeListBox1.Name = "freeListBox1"
        Me.freeListBox1.Size = New System.Drawing.Size(120, 136)
        Me.freeListBox1.TabIndex = 102
        Me.freeListBox1.Tag = "editHelperObj1"
        '
        'freeListBox2
        '
        Me.freeListBox2.AllowDrop = True
        Me.freeListBox2.FormattingEnabled = True
        Me.freeListBox2.ItemHeight = 12
        Me.freeListBox2.Items.AddRange(New Object() {"舞姫", "皇女", "死の魔女", "戦術兵器", "光の君主", "水の君主", "少龍", "阿修羅", "野蛮戦士", "異端審問官", "自然の君主", "闇の君主"})
        Me.freeListBox2.Location = New System.Drawing.Point(1052, 338)
        Me.freeListBox2.Name = "freeListBox2"
        Me.freeListBox2.Size = New System.Drawing.Size(120, 136)
        Me.freeListBox2.TabIndex = 103
        Me.freeListBox2.Tag = "editHelperObj1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(924, 320)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 12)
        Me.Label10.TabIndex = 104
        Me.Label10.Tag = "editHelperLabel1"
        Me.Label10.Text = "フリーリスト1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1050, 320)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 12)
        Me.Label11.TabIndex = 105
        Me.Label11.Tag = "editHelperLabel1"
        Me.Label11.Text = "フリーリスト2"
        '
        'freeListBox3
        '
        Me.freeListBox3.AllowDrop = True
        Me.freeListBox3.FormattingEnabled = True
        Me.freeListBox3.ItemHeight = 12
        Me.freeListBox3.Items.AddRange(New Object() {"オーバースピード", "性急", "熟練", "煙幕弾", "魔力の壁", "恐怖のオーラ", "連携攻撃"})
        Me.freeListBox3.Location = New System.Drawing.Point(1178, 338)
        Me.freeListBox3.Name = "freeListBox3"
        Me.freeListBox3.Size = New System.Drawing.Size(120, 136)
        Me.freeListBox3.TabIndex = 106
        Me.freeListBox3.Tag = "editHelperObj1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1176, 319)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 12)
        Me.Label12.TabIndex = 107
        Me.Label12.Tag = "editHelperLabel1"
        Me.Label12.Text = "フリーリスト3"
        '
        'editRoomType
        '
        Me.editRoomType.AutoSize = True
        Me.editRoomType.Location = New System.Drawing.Point(1002, 68)
        Me.editRoomType.Name = "editRoomType"
        Me.editRoomType.Size = New System.Drawing.Size(17, 12)
        Me.editRoomType.TabIndex = 109
        Me.editRoomType.Text = "--"
        Me.editRoomType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editRoomType.Visible = False
        '
        'editDataBaseButton
        '
        Me.editDataBaseButton.Enabled = False
        Me.editDataBaseButton.Location = New System.Drawing.Point(1348, 5)
        Me.editDataBaseButton.Name = "editDataBaseButton"
        Me.editDataBaseButton.Size = New System.Drawing.Size(75, 23)
        Me.editDataBaseButton.TabIndex = 110
        Me.editDataBaseButton.Text = "EDIT DATA"
        Me.tipsUnImp.SetToolTip(Me.editDataBaseButton, "未実装")
        Me.editDataBaseButton.UseVisualStyleBackColor = True
        '
        'roomSSButton
        '
        Me.roomSSButton.Location = New System.Drawing.Point(1252, 34)
        Me.roomSSButton.Name = "roomSSButton"
        Me.roomSSButton.Size = New System.Drawing.Size(90, 23)
        Me.roomSSButton.TabIndex = 111
        Me.roomSSButton.Text = "部屋撮影"
        Me.roomSSButton.UseVisualStyleBackColor = True
        '
        'editSkill44
        '
        Me.editSkill44.AllowDrop = True
        Me.editSkill44.Location = New System.Drawing.Point(1330, 743)
        Me.editSkill44.Name = "editSkill44"
        Me.editSkill44.Size = New System.Drawing.Size(100, 19)
        Me.editSkill44.TabIndex = 120
        Me.editSkill44.Tag = "mob4-2"
        Me.editSkill44.Visible = False
        '
        'editSkill24
        '
        Me.editSkill24.AllowDrop = True
        Me.editSkill24.Location = New System.Drawing.Point(1330, 718)
        Me.editSkill24.Name = "editSkill24"
        Me.editSkill24.Size = New System.Drawing.Size(100, 19)
        Me.editSkill24.TabIndex = 119
        Me.editSkill24.Tag = "mob4"
        Me.editSkill24.Visible = False
        '
        'editSkill34
        '
        Me.editSkill34.AllowDrop = True
        Me.editSkill34.Location = New System.Drawing.Point(1224, 743)
        Me.editSkill34.Name = "editSkill34"
        Me.editSkill34.Size = New System.Drawing.Size(100, 19)
        Me.editSkill34.TabIndex = 118
        Me.editSkill34.Tag = "mob4-2"
        Me.editSkill34.Visible = False
        '
        'editSkill14
        '
        Me.editSkill14.AllowDrop = True
        Me.editSkill14.Location = New System.Drawing.Point(1224, 718)
        Me.editSkill14.Name = "editSkill14"
        Me.editSkill14.Size = New System.Drawing.Size(100, 19)
        Me.editSkill14.TabIndex = 117
        Me.editSkill14.Tag = "mob4"
        Me.editSkill14.Visible = False
        '
        'mobLabel4
        '
        Me.mobLabel4.AutoSize = True
        Me.mobLabel4.Location = New System.Drawing.Point(924, 746)
        Me.mobLabel4.Name = "mobLabel4"
        Me.mobLabel4.Size = New System.Drawing.Size(29, 12)
        Me.mobLabel4.TabIndex = 116
        Me.mobLabel4.Tag = "mob4-2"
        Me.mobLabel4.Text = "装備"
        Me.mobLabel4.Visible = False
        '
        'editEquipPur4
        '
        Me.editEquipPur4.AllowDrop = True
        Me.editEquipPur4.Location = New System.Drawing.Point(1051, 743)
        Me.editEquipPur4.Name = "editEquipPur4"
        Me.editEquipPur4.Size = New System.Drawing.Size(167, 19)
        Me.editEquipPur4.TabIndex = 115
        Me.editEquipPur4.Tag = "mob4-2"
        Me.editEquipPur4.Visible = False
        '
        'editMobPur4
        '
        Me.editMobPur4.AllowDrop = True
        Me.editMobPur4.Location = New System.Drawing.Point(1051, 718)
        Me.editMobPur4.Name = "editMobPur4"
        Me.editMobPur4.Size = New System.Drawing.Size(167, 19)
        Me.editMobPur4.TabIndex = 114
        Me.editMobPur4.Tag = "mob4"
        Me.editMobPur4.Visible = False
        '
        'editEquip4
        '
        Me.editEquip4.AllowDrop = True
        Me.editEquip4.Location = New System.Drawing.Point(957, 743)
        Me.editEquip4.Name = "editEquip4"
        Me.editEquip4.Size = New System.Drawing.Size(88, 19)
        Me.editEquip4.TabIndex = 113
        Me.editEquip4.Tag = "mob4-2"
        Me.editEquip4.Visible = False
        '
        'editMobName4
        '
        Me.editMobName4.AllowDrop = True
        Me.editMobName4.Location = New System.Drawing.Point(926, 718)
        Me.editMobName4.Name = "editMobName4"
        Me.editMobName4.Size = New System.Drawing.Size(119, 19)
        Me.editMobName4.TabIndex = 112
        Me.editMobName4.Tag = "mob4"
        Me.editMobName4.Visible = False
        '
        'editSkill45
        '
        Me.editSkill45.AllowDrop = True
        Me.editSkill45.Location = New System.Drawing.Point(1330, 743)
        Me.editSkill45.Name = "editSkill45"
        Me.editSkill45.Size = New System.Drawing.Size(100, 19)
        Me.editSkill45.TabIndex = 129
        Me.editSkill45.Tag = "mob5-2"
        Me.editSkill45.Visible = False
        '
        'editSkill25
        '
        Me.editSkill25.AllowDrop = True
        Me.editSkill25.Location = New System.Drawing.Point(1330, 718)
        Me.editSkill25.Name = "editSkill25"
        Me.editSkill25.Size = New System.Drawing.Size(100, 19)
        Me.editSkill25.TabIndex = 128
        Me.editSkill25.Tag = "mob5"
        Me.editSkill25.Visible = False
        '
        'editSkill35
        '
        Me.editSkill35.AllowDrop = True
        Me.editSkill35.Location = New System.Drawing.Point(1224, 743)
        Me.editSkill35.Name = "editSkill35"
        Me.editSkill35.Size = New System.Drawing.Size(100, 19)
        Me.editSkill35.TabIndex = 127
        Me.editSkill35.Tag = "mob5-2"
        Me.editSkill35.Visible = False
        '
        'editSkill15
        '
        Me.editSkill15.AllowDrop = True
        Me.editSkill15.Location = New System.Drawing.Point(1224, 718)
        Me.editSkill15.Name = "editSkill15"
        Me.editSkill15.Size = New System.Drawing.Size(100, 19)
        Me.editSkill15.TabIndex = 126
        Me.editSkill15.Tag = "mob5"
        Me.editSkill15.Visible = False
        '
        'mobLabel5
        '
        Me.mobLabel5.AutoSize = True
        Me.mobLabel5.Location = New System.Drawing.Point(924, 746)
        Me.mobLabel5.Name = "mobLabel5"
        Me.mobLabel5.Size = New System.Drawing.Size(29, 12)
        Me.mobLabel5.TabIndex = 125
        Me.mobLabel5.Tag = "mob5-2"
        Me.mobLabel5.Text = "装備"
        Me.mobLabel5.Visible = False
        '
        'editEquipPur5
        '
        Me.editEquipPur5.AllowDrop = True
        Me.editEquipPur5.Location = New System.Drawing.Point(1051, 743)
        Me.editEquipPur5.Name = "editEquipPur5"
        Me.editEquipPur5.Size = New System.Drawing.Size(167, 19)
        Me.editEquipPur5.TabIndex = 124
        Me.editEquipPur5.Tag = "mob5-2"
        Me.editEquipPur5.Visible = False
        '
        'editMobPur5
        '
        Me.editMobPur5.AllowDrop = True
        Me.editMobPur5.Location = New System.Drawing.Point(1051, 718)
        Me.editMobPur5.Name = "editMobPur5"
        Me.editMobPur5.Size = New System.Drawing.Size(167, 19)
        Me.editMobPur5.TabIndex = 123
        Me.editMobPur5.Tag = "mob5"
        Me.editMobPur5.Visible = False
        '
        'editEquip5
        '
        Me.editEquip5.AllowDrop = True
        Me.editEquip5.Location = New System.Drawing.Point(957, 743)
        Me.editEquip5.Name = "editEquip5"
        Me.editEquip5.Size = New System.Drawing.Size(88, 19)
        Me.editEquip5.TabIndex = 122
        Me.editEquip5.Tag = "mob5-2"
        Me.editEquip5.Visible = False
        '
        'editMobName5
        '
        Me.editMobName5.AllowDrop = True
        Me.editMobName5.Location = New System.Drawing.Point(926, 718)
        Me.editMobName5.Name = "editMobName5"
        Me.editMobName5.Size = New System.Drawing.Size(119, 19)
        Me.editMobName5.TabIndex = 121
        Me.editMobName5.Tag = "mob5"
        Me.editMobName5.Visible = False
        '
        'maoSkill4
        '
        Me.maoSkill4.AllowDrop = True
        Me.maoSkill4.Location = New System.Drawing.Point(1330, 743)
        Me.maoSkill4.Name = "maoSkill4"
        Me.maoSkill4.Size = New System.Drawing.Size(100, 19)
        Me.maoSkill4.TabIndex = 138
        Me.maoSkill4.Tag = "mao-2"
        Me.maoSkill4.Visible = False
        '
        'maoSkill2
        '
        Me.maoSkill2.AllowDrop = True
        Me.maoSkill2.Location = New System.Drawing.Point(1330, 718)
        Me.maoSkill2.Name = "maoSkill2"
        Me.maoSkill2.Size = New System.Drawing.Size(100, 19)
        Me.maoSkill2.TabIndex = 137
        Me.maoSkill2.Tag = "mao"
        Me.maoSkill2.Visible = False
        '
        'maoSkill3
        '
        Me.maoSkill3.AllowDrop = True
        Me.maoSkill3.Location = New System.Drawing.Point(1224, 743)
        Me.maoSkill3.Name = "maoSkill3"
        Me.maoSkill3.Size = New System.Drawing.Size(100, 19)
        Me.maoSkill3.TabIndex = 136
        Me.maoSkill3.Tag = "mao-2"
        Me.maoSkill3.Visible = False
        '
        'maoSkill1
        '
        Me.maoSkill1.AllowDrop = True
        Me.maoSkill1.Location = New System.Drawing.Point(1224, 718)
        Me.maoSkill1.Name = "maoSkill1"
        Me.maoSkill1.Size = New System.Drawing.Size(100, 19)
        Me.maoSkill1.TabIndex = 135
        Me.maoSkill1.Tag = "mao"
        Me.maoSkill1.Visible = False
        '
        'maoLabel
        '
        Me.maoLabel.AutoSize = True
        Me.maoLabel.Location = New System.Drawing.Point(924, 746)
        Me.maoLabel.Name = "maoLabel"
        Me.maoLabel.Size = New System.Drawing.Size(29, 12)
        Me.maoLabel.TabIndex = 134
        Me.maoLabel.Tag = "mao-2"
        Me.maoLabel.Text = "装備"
        Me.maoLabel.Visible = False
        '
        'maoEquipPur
        '
        Me.maoEquipPur.AllowDrop = True
        Me.maoEquipPur.Location = New System.Drawing.Point(1051, 743)
        Me.maoEquipPur.Name = "maoEquipPur"
        Me.maoEquipPur.Size = New System.Drawing.Size(167, 19)
        Me.maoEquipPur.TabIndex = 133
        Me.maoEquipPur.Tag = "mao-2"
        Me.maoEquipPur.Visible = False
        '
        'maoPur
        '
        Me.maoPur.AllowDrop = True
        Me.maoPur.Location = New System.Drawing.Point(1051, 718)
        Me.maoPur.Name = "maoPur"
        Me.maoPur.Size = New System.Drawing.Size(167, 19)
        Me.maoPur.TabIndex = 132
        Me.maoPur.Tag = "mao"
        Me.maoPur.Visible = False
        '
        'maoEquip
        '
        Me.maoEquip.AllowDrop = True
        Me.maoEquip.Location = New System.Drawing.Point(957, 743)
        Me.maoEquip.Name = "maoEquip"
        Me.maoEquip.Size = New System.Drawing.Size(88, 19)
        Me.maoEquip.TabIndex = 131
        Me.maoEquip.Tag = "mao-2"
        Me.maoEquip.Visible = False
        '
        'maoName
        '
        Me.maoName.AllowDrop = True
        Me.maoName.Location = New System.Drawing.Point(926, 718)
        Me.maoName.Name = "maoName"
        Me.maoName.Size = New System.Drawing.Size(119, 19)
        Me.maoName.TabIndex = 130
        Me.maoName.Tag = "mao"
        Me.maoName.Visible = False
        '
        'testButton
        '
        Me.testButton.Location = New System.Drawing.Point(1357, 58)
        Me.testButton.Name = "testButton"
        Me.testButton.Size = New System.Drawing.Size(75, 22)
        Me.testButton.TabIndex = 139
        Me.testButton.TabStop = False
        Me.testButton.Text = "TEST"
        Me.testButton.UseVisualStyleBackColor = True
        Me.testButton.Visible = False
        '
        'maoSkill5
        '
        Me.maoSkill5.AllowDrop = True
        Me.maoSkill5.Location = New System.Drawing.Point(1224, 768)
        Me.maoSkill5.Name = "maoSkill5"
        Me.maoSkill5.Size = New System.Drawing.Size(100, 19)
        Me.maoSkill5.TabIndex = 140
        Me.maoSkill5.Tag = "mao-3"
        Me.maoSkill5.Visible = False
        '
        'typeCheckrm
        '
        Me.typeCheckrm.AutoSize = True
        Me.typeCheckrm.Location = New System.Drawing.Point(1096, 523)
        Me.typeCheckrm.Name = "typeCheckrm"
        Me.typeCheckrm.Size = New System.Drawing.Size(48, 16)
        Me.typeCheckrm.TabIndex = 145
        Me.typeCheckrm.Tag = "editHelperObj2-2"
        Me.typeCheckrm.Text = "施設"
        Me.typeCheckrm.UseVisualStyleBackColor = True
        '
        'typeCheckmb
        '
        Me.typeCheckmb.AutoSize = True
        Me.typeCheckmb.Location = New System.Drawing.Point(1150, 523)
        Me.typeCheckmb.Name = "typeCheckmb"
        Me.typeCheckmb.Size = New System.Drawing.Size(48, 16)
        Me.typeCheckmb.TabIndex = 142
        Me.typeCheckmb.Tag = "editHelperObj2-2"
        Me.typeCheckmb.Text = "魔物"
        Me.typeCheckmb.UseVisualStyleBackColor = True
        '
        'typeChecksk
        '
        Me.typeChecksk.AutoSize = True
        Me.typeChecksk.Location = New System.Drawing.Point(1204, 523)
        Me.typeChecksk.Name = "typeChecksk"
        Me.typeChecksk.Size = New System.Drawing.Size(53, 16)
        Me.typeChecksk.TabIndex = 143
        Me.typeChecksk.Tag = "editHelperObj2-2"
        Me.typeChecksk.Text = "スキル"
        Me.typeChecksk.UseVisualStyleBackColor = True
        '
        'typeCheckeq
        '
        Me.typeCheckeq.AutoSize = True
        Me.typeCheckeq.Location = New System.Drawing.Point(1263, 523)
        Me.typeCheckeq.Name = "typeCheckeq"
        Me.typeCheckeq.Size = New System.Drawing.Size(48, 16)
        Me.typeCheckeq.TabIndex = 144
        Me.typeCheckeq.Tag = "editHelperObj2-2"
        Me.typeCheckeq.Text = "装備"
        Me.typeCheckeq.UseVisualStyleBackColor = True
        '
        'typeCheckac
        '
        Me.typeCheckac.AutoSize = True
        Me.typeCheckac.Location = New System.Drawing.Point(1317, 523)
        Me.typeCheckac.Name = "typeCheckac"
        Me.typeCheckac.Size = New System.Drawing.Size(60, 16)
        Me.typeCheckac.TabIndex = 145
        Me.typeCheckac.Tag = "editHelperObj2-2"
        Me.typeCheckac.Text = "付属品"
        Me.typeCheckac.UseVisualStyleBackColor = True
        '
        'searchButton
        '
        Me.searchButton.Location = New System.Drawing.Point(1051, 498)
        Me.searchButton.Name = "searchButton"
        Me.searchButton.Size = New System.Drawing.Size(59, 19)
        Me.searchButton.TabIndex = 146
        Me.searchButton.Tag = "editHelperObj2-1"
        Me.searchButton.Text = "OR検索"
        Me.searchButton.UseVisualStyleBackColor = True
        '
        'elemCheck1
        '
        Me.elemCheck1.AutoSize = True
        Me.elemCheck1.Location = New System.Drawing.Point(6, 6)
        Me.elemCheck1.Name = "elemCheck1"
        Me.elemCheck1.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck1.TabIndex = 147
        Me.elemCheck1.Text = "憎悪"
        Me.elemCheck1.UseVisualStyleBackColor = True
        '
        'elemCheck2
        '
        Me.elemCheck2.AutoSize = True
        Me.elemCheck2.Location = New System.Drawing.Point(60, 6)
        Me.elemCheck2.Name = "elemCheck2"
        Me.elemCheck2.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck2.TabIndex = 148
        Me.elemCheck2.Text = "激怒"
        Me.elemCheck2.UseVisualStyleBackColor = True
        '
        'elemCheck4
        '
        Me.elemCheck4.AutoSize = True
        Me.elemCheck4.Location = New System.Drawing.Point(168, 6)
        Me.elemCheck4.Name = "elemCheck4"
        Me.elemCheck4.Size = New System.Drawing.Size(42, 16)
        Me.elemCheck4.TabIndex = 149
        Me.elemCheck4.Text = "トゲ"
        Me.elemCheck4.UseVisualStyleBackColor = True
        '
        'elemCheck3
        '
        Me.elemCheck3.AutoSize = True
        Me.elemCheck3.Location = New System.Drawing.Point(114, 6)
        Me.elemCheck3.Name = "elemCheck3"
        Me.elemCheck3.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck3.TabIndex = 150
        Me.elemCheck3.Text = "集中"
        Me.elemCheck3.UseVisualStyleBackColor = True
        '
        'elemCheck5
        '
        Me.elemCheck5.AutoSize = True
        Me.elemCheck5.Location = New System.Drawing.Point(216, 6)
        Me.elemCheck5.Name = "elemCheck5"
        Me.elemCheck5.Size = New System.Drawing.Size(70, 16)
        Me.elemCheck5.TabIndex = 151
        Me.elemCheck5.Text = "血の渇望"
        Me.elemCheck5.UseVisualStyleBackColor = True
        '
        'elemCheck6
        '
        Me.elemCheck6.AutoSize = True
        Me.elemCheck6.Location = New System.Drawing.Point(292, 6)
        Me.elemCheck6.Name = "elemCheck6"
        Me.elemCheck6.Size = New System.Drawing.Size(78, 16)
        Me.elemCheck6.TabIndex = 152
        Me.elemCheck6.Text = "不死の怒り"
        Me.elemCheck6.UseVisualStyleBackColor = True
        '
        'allCheckType
        '
        Me.allCheckType.AutoSize = True
        Me.allCheckType.Location = New System.Drawing.Point(1052, 523)
        Me.allCheckType.Name = "allCheckType"
        Me.allCheckType.Size = New System.Drawing.Size(38, 16)
        Me.allCheckType.TabIndex = 153
        Me.allCheckType.Tag = "editHelperObj2-2"
        Me.allCheckType.Text = "All"
        Me.allCheckType.UseVisualStyleBackColor = True
        '
        'selectedCaption1
        '
        Me.selectedCaption1.BackColor = System.Drawing.Color.FloralWhite
        Me.selectedCaption1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.selectedCaption1.Location = New System.Drawing.Point(1116, 477)
        Me.selectedCaption1.Name = "selectedCaption1"
        Me.selectedCaption1.Size = New System.Drawing.Size(314, 41)
        Me.selectedCaption1.TabIndex = 154
        Me.selectedCaption1.Tag = "editHelperCaption2-1"
        Me.selectedCaption1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.selectedCaption1.Visible = False
        '
        'editAcc
        '
        Me.editAcc.AllowDrop = True
        Me.editAcc.Location = New System.Drawing.Point(1054, 83)
        Me.editAcc.Name = "editAcc"
        Me.editAcc.Size = New System.Drawing.Size(100, 19)
        Me.editAcc.TabIndex = 155
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1052, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 156
        Me.Label3.Text = "付属品"
        '
        'searchTab1
        '
        Me.searchTab1.Controls.Add(Me.searchPage1)
        Me.searchTab1.Controls.Add(Me.searchPage2)
        Me.searchTab1.Controls.Add(Me.searchPage3)
        Me.searchTab1.Controls.Add(Me.searchPage4)
        Me.searchTab1.Location = New System.Drawing.Point(1052, 557)
        Me.searchTab1.Name = "searchTab1"
        Me.searchTab1.SelectedIndex = 0
        Me.searchTab1.Size = New System.Drawing.Size(380, 138)
        Me.searchTab1.TabIndex = 157
        Me.searchTab1.Tag = "editHelperObj2-3"
        '
        'searchPage1
        '
        Me.searchPage1.BackColor = System.Drawing.Color.OldLace
        Me.searchPage1.Controls.Add(Me.elemCheck25)
        Me.searchPage1.Controls.Add(Me.elemCheck24)
        Me.searchPage1.Controls.Add(Me.elemCheck23)
        Me.searchPage1.Controls.Add(Me.elemCheck10)
        Me.searchPage1.Controls.Add(Me.elemCheck9)
        Me.searchPage1.Controls.Add(Me.elemCheck22)
        Me.searchPage1.Controls.Add(Me.elemCheck21)
        Me.searchPage1.Controls.Add(Me.elemCheck17)
        Me.searchPage1.Controls.Add(Me.elemCheck20)
        Me.searchPage1.Controls.Add(Me.elemCheck18)
        Me.searchPage1.Controls.Add(Me.elemCheck15)
        Me.searchPage1.Controls.Add(Me.elemCheck14)
        Me.searchPage1.Controls.Add(Me.elemCheck19)
        Me.searchPage1.Controls.Add(Me.elemCheck12)
        Me.searchPage1.Controls.Add(Me.elemCheck13)
        Me.searchPage1.Controls.Add(Me.elemCheck11)
        Me.searchPage1.Controls.Add(Me.elemCheck16)
        Me.searchPage1.Controls.Add(Me.elemCheck8)
        Me.searchPage1.Controls.Add(Me.elemCheck7)
        Me.searchPage1.Controls.Add(Me.elemCheck4)
        Me.searchPage1.Controls.Add(Me.elemCheck1)
        Me.searchPage1.Controls.Add(Me.elemCheck3)
        Me.searchPage1.Controls.Add(Me.elemCheck2)
        Me.searchPage1.Controls.Add(Me.elemCheck6)
        Me.searchPage1.Controls.Add(Me.elemCheck5)
        Me.searchPage1.Location = New System.Drawing.Point(4, 22)
        Me.searchPage1.Name = "searchPage1"
        Me.searchPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.searchPage1.Size = New System.Drawing.Size(372, 112)
        Me.searchPage1.TabIndex = 0
        Me.searchPage1.Text = "バフ"
        '
        'elemCheck25
        '
        Me.elemCheck25.AutoSize = True
        Me.elemCheck25.Enabled = False
        Me.elemCheck25.Location = New System.Drawing.Point(216, 93)
        Me.elemCheck25.Name = "elemCheck25"
        Me.elemCheck25.Size = New System.Drawing.Size(36, 16)
        Me.elemCheck25.TabIndex = 171
        Me.elemCheck25.Text = "種"
        Me.elemCheck25.UseVisualStyleBackColor = True
        Me.elemCheck25.Visible = False
        '
        'elemCheck24
        '
        Me.elemCheck24.AutoSize = True
        Me.elemCheck24.Location = New System.Drawing.Point(168, 93)
        Me.elemCheck24.Name = "elemCheck24"
        Me.elemCheck24.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck24.TabIndex = 170
        Me.elemCheck24.Text = "非情"
        Me.elemCheck24.UseVisualStyleBackColor = True
        '
        'elemCheck23
        '
        Me.elemCheck23.AutoSize = True
        Me.elemCheck23.Location = New System.Drawing.Point(114, 93)
        Me.elemCheck23.Name = "elemCheck23"
        Me.elemCheck23.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck23.TabIndex = 169
        Me.elemCheck23.Text = "挑発"
        Me.elemCheck23.UseVisualStyleBackColor = True
        '
        'elemCheck10
        '
        Me.elemCheck10.AutoSize = True
        Me.elemCheck10.Location = New System.Drawing.Point(168, 28)
        Me.elemCheck10.Name = "elemCheck10"
        Me.elemCheck10.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck10.TabIndex = 168
        Me.elemCheck10.Text = "加速"
        Me.elemCheck10.UseVisualStyleBackColor = True
        '
        'elemCheck9
        '
        Me.elemCheck9.AutoSize = True
        Me.elemCheck9.Location = New System.Drawing.Point(114, 28)
        Me.elemCheck9.Name = "elemCheck9"
        Me.elemCheck9.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck9.TabIndex = 167
        Me.elemCheck9.Text = "迅速"
        Me.elemCheck9.UseVisualStyleBackColor = True
        '
        'elemCheck22
        '
        Me.elemCheck22.AutoSize = True
        Me.elemCheck22.Location = New System.Drawing.Point(60, 93)
        Me.elemCheck22.Name = "elemCheck22"
        Me.elemCheck22.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck22.TabIndex = 166
        Me.elemCheck22.Text = "吸血"
        Me.elemCheck22.UseVisualStyleBackColor = True
        '
        'elemCheck21
        '
        Me.elemCheck21.AutoSize = True
        Me.elemCheck21.Location = New System.Drawing.Point(6, 93)
        Me.elemCheck21.Name = "elemCheck21"
        Me.elemCheck21.Size = New System.Drawing.Size(44, 16)
        Me.elemCheck21.TabIndex = 165
        Me.elemCheck21.Text = "蘇り"
        Me.elemCheck21.UseVisualStyleBackColor = True
        '
        'elemCheck17
        '
        Me.elemCheck17.AutoSize = True
        Me.elemCheck17.Location = New System.Drawing.Point(6, 71)
        Me.elemCheck17.Name = "elemCheck17"
        Me.elemCheck17.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck17.TabIndex = 164
        Me.elemCheck17.Text = "無効"
        Me.elemCheck17.UseVisualStyleBackColor = True
        '
        'elemCheck20
        '
        Me.elemCheck20.AutoSize = True
        Me.elemCheck20.Location = New System.Drawing.Point(168, 71)
        Me.elemCheck20.Name = "elemCheck20"
        Me.elemCheck20.Size = New System.Drawing.Size(36, 16)
        Me.elemCheck20.TabIndex = 163
        Me.elemCheck20.Text = "鎧"
        Me.elemCheck20.UseVisualStyleBackColor = True
        '
        'elemCheck18
        '
        Me.elemCheck18.AutoSize = True
        Me.elemCheck18.Location = New System.Drawing.Point(60, 71)
        Me.elemCheck18.Name = "elemCheck18"
        Me.elemCheck18.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck18.TabIndex = 162
        Me.elemCheck18.Text = "防御"
        Me.elemCheck18.UseVisualStyleBackColor = True
        '
        'elemCheck15
        '
        Me.elemCheck15.AutoSize = True
        Me.elemCheck15.Location = New System.Drawing.Point(216, 50)
        Me.elemCheck15.Name = "elemCheck15"
        Me.elemCheck15.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck15.TabIndex = 161
        Me.elemCheck15.Text = "弾力"
        Me.elemCheck15.UseVisualStyleBackColor = True
        '
        'elemCheck14
        '
        Me.elemCheck14.AutoSize = True
        Me.elemCheck14.Location = New System.Drawing.Point(168, 50)
        Me.elemCheck14.Name = "elemCheck14"
        Me.elemCheck14.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck14.TabIndex = 160
        Me.elemCheck14.Text = "吸収"
        Me.elemCheck14.UseVisualStyleBackColor = True
        '
        'elemCheck19
        '
        Me.elemCheck19.AutoSize = True
        Me.elemCheck19.Location = New System.Drawing.Point(114, 71)
        Me.elemCheck19.Name = "elemCheck19"
        Me.elemCheck19.Size = New System.Drawing.Size(36, 16)
        Me.elemCheck19.TabIndex = 159
        Me.elemCheck19.Text = "鏡"
        Me.elemCheck19.UseVisualStyleBackColor = True
        '
        'elemCheck12
        '
        Me.elemCheck12.AutoSize = True
        Me.elemCheck12.Location = New System.Drawing.Point(60, 50)
        Me.elemCheck12.Name = "elemCheck12"
        Me.elemCheck12.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck12.TabIndex = 158
        Me.elemCheck12.Text = "不死"
        Me.elemCheck12.UseVisualStyleBackColor = True
        '
        'elemCheck13
        '
        Me.elemCheck13.AutoSize = True
        Me.elemCheck13.Location = New System.Drawing.Point(114, 50)
        Me.elemCheck13.Name = "elemCheck13"
        Me.elemCheck13.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck13.TabIndex = 157
        Me.elemCheck13.Text = "幻影"
        Me.elemCheck13.UseVisualStyleBackColor = True
        '
        'elemCheck11
        '
        Me.elemCheck11.AutoSize = True
        Me.elemCheck11.Location = New System.Drawing.Point(6, 50)
        Me.elemCheck11.Name = "elemCheck11"
        Me.elemCheck11.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck11.TabIndex = 156
        Me.elemCheck11.Text = "回避"
        Me.elemCheck11.UseVisualStyleBackColor = True
        '
        'elemCheck16
        '
        Me.elemCheck16.AutoSize = True
        Me.elemCheck16.Location = New System.Drawing.Point(270, 50)
        Me.elemCheck16.Name = "elemCheck16"
        Me.elemCheck16.Size = New System.Drawing.Size(63, 16)
        Me.elemCheck16.TabIndex = 155
        Me.elemCheck16.Text = "シールド"
        Me.elemCheck16.UseVisualStyleBackColor = True
        '
        'elemCheck8
        '
        Me.elemCheck8.AutoSize = True
        Me.elemCheck8.Location = New System.Drawing.Point(60, 28)
        Me.elemCheck8.Name = "elemCheck8"
        Me.elemCheck8.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck8.TabIndex = 154
        Me.elemCheck8.Text = "狂奔"
        Me.elemCheck8.UseVisualStyleBackColor = True
        '
        'elemCheck7
        '
        Me.elemCheck7.AutoSize = True
        Me.elemCheck7.Location = New System.Drawing.Point(6, 28)
        Me.elemCheck7.Name = "elemCheck7"
        Me.elemCheck7.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck7.TabIndex = 153
        Me.elemCheck7.Text = "反動"
        Me.elemCheck7.UseVisualStyleBackColor = True
        '
        'searchPage2
        '
        Me.searchPage2.BackColor = System.Drawing.Color.OldLace
        Me.searchPage2.Controls.Add(Me.elemCheck51)
        Me.searchPage2.Controls.Add(Me.elemCheck50)
        Me.searchPage2.Controls.Add(Me.elemCheck49)
        Me.searchPage2.Controls.Add(Me.elemCheck48)
        Me.searchPage2.Controls.Add(Me.elemCheck47)
        Me.searchPage2.Controls.Add(Me.elemCheck46)
        Me.searchPage2.Controls.Add(Me.elemCheck45)
        Me.searchPage2.Controls.Add(Me.elemCheck44)
        Me.searchPage2.Controls.Add(Me.elemCheck43)
        Me.searchPage2.Controls.Add(Me.elemCheck42)
        Me.searchPage2.Controls.Add(Me.elemCheck41)
        Me.searchPage2.Controls.Add(Me.elemCheck40)
        Me.searchPage2.Controls.Add(Me.elemCheck39)
        Me.searchPage2.Controls.Add(Me.elemCheck38)
        Me.searchPage2.Controls.Add(Me.elemCheck37)
        Me.searchPage2.Controls.Add(Me.elemCheck36)
        Me.searchPage2.Controls.Add(Me.elemCheck35)
        Me.searchPage2.Controls.Add(Me.elemCheck34)
        Me.searchPage2.Controls.Add(Me.elemCheck33)
        Me.searchPage2.Controls.Add(Me.elemCheck32)
        Me.searchPage2.Controls.Add(Me.elemCheck31)
        Me.searchPage2.Controls.Add(Me.elemCheck30)
        Me.searchPage2.Controls.Add(Me.elemCheck29)
        Me.searchPage2.Controls.Add(Me.elemCheck27)
        Me.searchPage2.Controls.Add(Me.elemCheck28)
        Me.searchPage2.Controls.Add(Me.elemCheck26)
        Me.searchPage2.Location = New System.Drawing.Point(4, 22)
        Me.searchPage2.Name = "searchPage2"
        Me.searchPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.searchPage2.Size = New System.Drawing.Size(372, 112)
        Me.searchPage2.TabIndex = 4
        Me.searchPage2.Text = "デバフ"
        '
        'elemCheck51
        '
        Me.elemCheck51.AutoSize = True
        Me.elemCheck51.Location = New System.Drawing.Point(168, 94)
        Me.elemCheck51.Name = "elemCheck51"
        Me.elemCheck51.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck51.TabIndex = 25
        Me.elemCheck51.Text = "胞子"
        Me.elemCheck51.UseVisualStyleBackColor = True
        '
        'elemCheck50
        '
        Me.elemCheck50.AutoSize = True
        Me.elemCheck50.Location = New System.Drawing.Point(114, 94)
        Me.elemCheck50.Name = "elemCheck50"
        Me.elemCheck50.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck50.TabIndex = 24
        Me.elemCheck50.Text = "凝固"
        Me.elemCheck50.UseVisualStyleBackColor = True
        '
        'elemCheck49
        '
        Me.elemCheck49.AutoSize = True
        Me.elemCheck49.Location = New System.Drawing.Point(60, 94)
        Me.elemCheck49.Name = "elemCheck49"
        Me.elemCheck49.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck49.TabIndex = 23
        Me.elemCheck49.Text = "漏電"
        Me.elemCheck49.UseVisualStyleBackColor = True
        '
        'elemCheck48
        '
        Me.elemCheck48.AutoSize = True
        Me.elemCheck48.Location = New System.Drawing.Point(6, 94)
        Me.elemCheck48.Name = "elemCheck48"
        Me.elemCheck48.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck48.TabIndex = 22
        Me.elemCheck48.Text = "充電"
        Me.elemCheck48.UseVisualStyleBackColor = True
        '
        'elemCheck47
        '
        Me.elemCheck47.AutoSize = True
        Me.elemCheck47.Location = New System.Drawing.Point(222, 72)
        Me.elemCheck47.Name = "elemCheck47"
        Me.elemCheck47.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck47.TabIndex = 21
        Me.elemCheck47.Text = "服従"
        Me.elemCheck47.UseVisualStyleBackColor = True
        '
        'elemCheck46
        '
        Me.elemCheck46.AutoSize = True
        Me.elemCheck46.Location = New System.Drawing.Point(274, 72)
        Me.elemCheck46.Name = "elemCheck46"
        Me.elemCheck46.Size = New System.Drawing.Size(56, 16)
        Me.elemCheck46.TabIndex = 20
        Me.elemCheck46.Text = "裏切り"
        Me.elemCheck46.UseVisualStyleBackColor = True
        '
        'elemCheck45
        '
        Me.elemCheck45.AutoSize = True
        Me.elemCheck45.Location = New System.Drawing.Point(168, 72)
        Me.elemCheck45.Name = "elemCheck45"
        Me.elemCheck45.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck45.TabIndex = 19
        Me.elemCheck45.Text = "混乱"
        Me.elemCheck45.UseVisualStyleBackColor = True
        '
        'elemCheck44
        '
        Me.elemCheck44.AutoSize = True
        Me.elemCheck44.Location = New System.Drawing.Point(114, 72)
        Me.elemCheck44.Name = "elemCheck44"
        Me.elemCheck44.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck44.TabIndex = 18
        Me.elemCheck44.Text = "魅了"
        Me.elemCheck44.UseVisualStyleBackColor = True
        '
        'elemCheck43
        '
        Me.elemCheck43.AutoSize = True
        Me.elemCheck43.Location = New System.Drawing.Point(168, 50)
        Me.elemCheck43.Name = "elemCheck43"
        Me.elemCheck43.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck43.TabIndex = 17
        Me.elemCheck43.Text = "束縛"
        Me.elemCheck43.UseVisualStyleBackColor = True
        '
        'elemCheck42
        '
        Me.elemCheck42.AutoSize = True
        Me.elemCheck42.Location = New System.Drawing.Point(222, 50)
        Me.elemCheck42.Name = "elemCheck42"
        Me.elemCheck42.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck42.TabIndex = 16
        Me.elemCheck42.Text = "暗闇"
        Me.elemCheck42.UseVisualStyleBackColor = True
        '
        'elemCheck41
        '
        Me.elemCheck41.AutoSize = True
        Me.elemCheck41.Location = New System.Drawing.Point(60, 72)
        Me.elemCheck41.Name = "elemCheck41"
        Me.elemCheck41.Size = New System.Drawing.Size(46, 16)
        Me.elemCheck41.TabIndex = 15
        Me.elemCheck41.Text = "呪い"
        Me.elemCheck41.UseVisualStyleBackColor = True
        '
        'elemCheck40
        '
        Me.elemCheck40.AutoSize = True
        Me.elemCheck40.Location = New System.Drawing.Point(6, 72)
        Me.elemCheck40.Name = "elemCheck40"
        Me.elemCheck40.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck40.TabIndex = 14
        Me.elemCheck40.Text = "恐怖"
        Me.elemCheck40.UseVisualStyleBackColor = True
        '
        'elemCheck39
        '
        Me.elemCheck39.AutoSize = True
        Me.elemCheck39.Location = New System.Drawing.Point(60, 50)
        Me.elemCheck39.Name = "elemCheck39"
        Me.elemCheck39.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck39.TabIndex = 13
        Me.elemCheck39.Text = "硬直"
        Me.elemCheck39.UseVisualStyleBackColor = True
        '
        'elemCheck38
        '
        Me.elemCheck38.AutoSize = True
        Me.elemCheck38.Location = New System.Drawing.Point(6, 50)
        Me.elemCheck38.Name = "elemCheck38"
        Me.elemCheck38.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck38.TabIndex = 12
        Me.elemCheck38.Text = "気絶"
        Me.elemCheck38.UseVisualStyleBackColor = True
        '
        'elemCheck37
        '
        Me.elemCheck37.AutoSize = True
        Me.elemCheck37.Location = New System.Drawing.Point(114, 50)
        Me.elemCheck37.Name = "elemCheck37"
        Me.elemCheck37.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck37.TabIndex = 11
        Me.elemCheck37.Text = "鈍化"
        Me.elemCheck37.UseVisualStyleBackColor = True
        '
        'elemCheck36
        '
        Me.elemCheck36.AutoSize = True
        Me.elemCheck36.Location = New System.Drawing.Point(274, 28)
        Me.elemCheck36.Name = "elemCheck36"
        Me.elemCheck36.Size = New System.Drawing.Size(46, 16)
        Me.elemCheck36.TabIndex = 10
        Me.elemCheck36.Text = "呆け"
        Me.elemCheck36.UseVisualStyleBackColor = True
        '
        'elemCheck35
        '
        Me.elemCheck35.AutoSize = True
        Me.elemCheck35.Location = New System.Drawing.Point(222, 28)
        Me.elemCheck35.Name = "elemCheck35"
        Me.elemCheck35.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck35.TabIndex = 9
        Me.elemCheck35.Text = "虚弱"
        Me.elemCheck35.UseVisualStyleBackColor = True
        '
        'elemCheck34
        '
        Me.elemCheck34.AutoSize = True
        Me.elemCheck34.Location = New System.Drawing.Point(168, 28)
        Me.elemCheck34.Name = "elemCheck34"
        Me.elemCheck34.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck34.TabIndex = 8
        Me.elemCheck34.Text = "衰弱"
        Me.elemCheck34.UseVisualStyleBackColor = True
        '
        'elemCheck33
        '
        Me.elemCheck33.AutoSize = True
        Me.elemCheck33.Location = New System.Drawing.Point(114, 28)
        Me.elemCheck33.Name = "elemCheck33"
        Me.elemCheck33.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck33.TabIndex = 7
        Me.elemCheck33.Text = "脆弱"
        Me.elemCheck33.UseVisualStyleBackColor = True
        '
        'elemCheck32
        '
        Me.elemCheck32.AutoSize = True
        Me.elemCheck32.Location = New System.Drawing.Point(60, 28)
        Me.elemCheck32.Name = "elemCheck32"
        Me.elemCheck32.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck32.TabIndex = 6
        Me.elemCheck32.Text = "凍傷"
        Me.elemCheck32.UseVisualStyleBackColor = True
        '
        'elemCheck31
        '
        Me.elemCheck31.AutoSize = True
        Me.elemCheck31.Location = New System.Drawing.Point(6, 28)
        Me.elemCheck31.Name = "elemCheck31"
        Me.elemCheck31.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck31.TabIndex = 5
        Me.elemCheck31.Text = "堕落"
        Me.elemCheck31.UseVisualStyleBackColor = True
        '
        'elemCheck30
        '
        Me.elemCheck30.AutoSize = True
        Me.elemCheck30.Location = New System.Drawing.Point(246, 6)
        Me.elemCheck30.Name = "elemCheck30"
        Me.elemCheck30.Size = New System.Drawing.Size(78, 16)
        Me.elemCheck30.TabIndex = 4
        Me.elemCheck30.Text = "生きる爆弾"
        Me.elemCheck30.UseVisualStyleBackColor = True
        '
        'elemCheck29
        '
        Me.elemCheck29.AutoSize = True
        Me.elemCheck29.Location = New System.Drawing.Point(168, 6)
        Me.elemCheck29.Name = "elemCheck29"
        Me.elemCheck29.Size = New System.Drawing.Size(72, 16)
        Me.elemCheck29.TabIndex = 3
        Me.elemCheck29.Text = "死体爆発"
        Me.elemCheck29.UseVisualStyleBackColor = True
        '
        'elemCheck27
        '
        Me.elemCheck27.AutoSize = True
        Me.elemCheck27.Location = New System.Drawing.Point(60, 6)
        Me.elemCheck27.Name = "elemCheck27"
        Me.elemCheck27.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck27.TabIndex = 2
        Me.elemCheck27.Text = "感電"
        Me.elemCheck27.UseVisualStyleBackColor = True
        '
        'elemCheck28
        '
        Me.elemCheck28.AutoSize = True
        Me.elemCheck28.Location = New System.Drawing.Point(114, 6)
        Me.elemCheck28.Name = "elemCheck28"
        Me.elemCheck28.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck28.TabIndex = 1
        Me.elemCheck28.Text = "中毒"
        Me.elemCheck28.UseVisualStyleBackColor = True
        '
        'elemCheck26
        '
        Me.elemCheck26.AutoSize = True
        Me.elemCheck26.Location = New System.Drawing.Point(6, 6)
        Me.elemCheck26.Name = "elemCheck26"
        Me.elemCheck26.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck26.TabIndex = 0
        Me.elemCheck26.Text = "火傷"
        Me.elemCheck26.UseVisualStyleBackColor = True
        '
        'searchPage3
        '
        Me.searchPage3.BackColor = System.Drawing.Color.OldLace
        Me.searchPage3.Controls.Add(Me.elemCheck69)
        Me.searchPage3.Controls.Add(Me.elemCheck68)
        Me.searchPage3.Controls.Add(Me.elemCheck92)
        Me.searchPage3.Controls.Add(Me.elemCheck67)
        Me.searchPage3.Controls.Add(Me.elemCheck65)
        Me.searchPage3.Controls.Add(Me.elemCheck91)
        Me.searchPage3.Controls.Add(Me.elemCheck66)
        Me.searchPage3.Controls.Add(Me.elemCheck63)
        Me.searchPage3.Controls.Add(Me.elemCheck62)
        Me.searchPage3.Controls.Add(Me.elemCheck61)
        Me.searchPage3.Controls.Add(Me.elemCheck60)
        Me.searchPage3.Controls.Add(Me.elemCheck59)
        Me.searchPage3.Controls.Add(Me.elemCheck58)
        Me.searchPage3.Controls.Add(Me.elemCheck57)
        Me.searchPage3.Controls.Add(Me.elemCheck56)
        Me.searchPage3.Controls.Add(Me.elemCheck55)
        Me.searchPage3.Controls.Add(Me.elemCheck54)
        Me.searchPage3.Controls.Add(Me.elemCheck53)
        Me.searchPage3.Controls.Add(Me.elemCheck52)
        Me.searchPage3.Location = New System.Drawing.Point(4, 22)
        Me.searchPage3.Name = "searchPage3"
        Me.searchPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.searchPage3.Size = New System.Drawing.Size(372, 112)
        Me.searchPage3.TabIndex = 2
        Me.searchPage3.Text = "特殊1"
        '
        'elemCheck69
        '
        Me.elemCheck69.AutoSize = True
        Me.elemCheck69.Location = New System.Drawing.Point(259, 93)
        Me.elemCheck69.Name = "elemCheck69"
        Me.elemCheck69.Size = New System.Drawing.Size(60, 16)
        Me.elemCheck69.TabIndex = 19
        Me.elemCheck69.Text = "罠回避"
        Me.elemCheck69.UseVisualStyleBackColor = True
        '
        'elemCheck68
        '
        Me.elemCheck68.AutoSize = True
        Me.elemCheck68.Location = New System.Drawing.Point(194, 93)
        Me.elemCheck68.Name = "elemCheck68"
        Me.elemCheck68.Size = New System.Drawing.Size(60, 16)
        Me.elemCheck68.TabIndex = 18
        Me.elemCheck68.Text = "罠強化"
        Me.elemCheck68.UseVisualStyleBackColor = True
        '
        'elemCheck92
        '
        Me.elemCheck92.AutoSize = True
        Me.elemCheck92.Location = New System.Drawing.Point(104, 72)
        Me.elemCheck92.Name = "elemCheck92"
        Me.elemCheck92.Size = New System.Drawing.Size(96, 16)
        Me.elemCheck92.TabIndex = 169
        Me.elemCheck92.Text = "行動速度減少"
        Me.elemCheck92.UseVisualStyleBackColor = True
        '
        'elemCheck67
        '
        Me.elemCheck67.AutoSize = True
        Me.elemCheck67.Location = New System.Drawing.Point(122, 93)
        Me.elemCheck67.Name = "elemCheck67"
        Me.elemCheck67.Size = New System.Drawing.Size(66, 16)
        Me.elemCheck67.TabIndex = 17
        Me.elemCheck67.Text = "バフ操作"
        Me.elemCheck67.UseVisualStyleBackColor = True
        '
        'elemCheck65
        '
        Me.elemCheck65.AutoSize = True
        Me.elemCheck65.Location = New System.Drawing.Point(200, 72)
        Me.elemCheck65.Name = "elemCheck65"
        Me.elemCheck65.Size = New System.Drawing.Size(97, 16)
        Me.elemCheck65.TabIndex = 15
        Me.elemCheck65.Text = "被ダメージ減少"
        Me.elemCheck65.UseVisualStyleBackColor = True
        '
        'elemCheck91
        '
        Me.elemCheck91.AutoSize = True
        Me.elemCheck91.Location = New System.Drawing.Point(6, 72)
        Me.elemCheck91.Name = "elemCheck91"
        Me.elemCheck91.Size = New System.Drawing.Size(96, 16)
        Me.elemCheck91.TabIndex = 168
        Me.elemCheck91.Text = "行動速度増加"
        Me.elemCheck91.UseVisualStyleBackColor = True
        '
        'elemCheck66
        '
        Me.elemCheck66.AutoSize = True
        Me.elemCheck66.Location = New System.Drawing.Point(6, 94)
        Me.elemCheck66.Name = "elemCheck66"
        Me.elemCheck66.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck66.TabIndex = 16
        Me.elemCheck66.Text = "回復"
        Me.elemCheck66.UseVisualStyleBackColor = True
        '
        'elemCheck63
        '
        Me.elemCheck63.AutoSize = True
        Me.elemCheck63.Location = New System.Drawing.Point(56, 93)
        Me.elemCheck63.Name = "elemCheck63"
        Me.elemCheck63.Size = New System.Drawing.Size(60, 16)
        Me.elemCheck63.TabIndex = 13
        Me.elemCheck63.Text = "無効化"
        Me.elemCheck63.UseVisualStyleBackColor = True
        '
        'elemCheck62
        '
        Me.elemCheck62.AutoSize = True
        Me.elemCheck62.Location = New System.Drawing.Point(102, 50)
        Me.elemCheck62.Name = "elemCheck62"
        Me.elemCheck62.Size = New System.Drawing.Size(96, 16)
        Me.elemCheck62.TabIndex = 12
        Me.elemCheck62.Text = "戦闘能力低下"
        Me.elemCheck62.UseVisualStyleBackColor = True
        '
        'elemCheck61
        '
        Me.elemCheck61.AutoSize = True
        Me.elemCheck61.Location = New System.Drawing.Point(6, 50)
        Me.elemCheck61.Name = "elemCheck61"
        Me.elemCheck61.Size = New System.Drawing.Size(96, 16)
        Me.elemCheck61.TabIndex = 11
        Me.elemCheck61.Text = "戦闘能力強化"
        Me.elemCheck61.UseVisualStyleBackColor = True
        '
        'elemCheck60
        '
        Me.elemCheck60.AutoSize = True
        Me.elemCheck60.Location = New System.Drawing.Point(284, 50)
        Me.elemCheck60.Name = "elemCheck60"
        Me.elemCheck60.Size = New System.Drawing.Size(87, 16)
        Me.elemCheck60.TabIndex = 10
        Me.elemCheck60.Text = "吸収されない"
        Me.elemCheck60.UseVisualStyleBackColor = True
        '
        'elemCheck59
        '
        Me.elemCheck59.AutoSize = True
        Me.elemCheck59.Location = New System.Drawing.Point(198, 50)
        Me.elemCheck59.Name = "elemCheck59"
        Me.elemCheck59.Size = New System.Drawing.Size(87, 16)
        Me.elemCheck59.TabIndex = 9
        Me.elemCheck59.Text = "回避されない"
        Me.elemCheck59.UseVisualStyleBackColor = True
        '
        'elemCheck58
        '
        Me.elemCheck58.AutoSize = True
        Me.elemCheck58.Location = New System.Drawing.Point(104, 28)
        Me.elemCheck58.Name = "elemCheck58"
        Me.elemCheck58.Size = New System.Drawing.Size(96, 16)
        Me.elemCheck58.TabIndex = 8
        Me.elemCheck58.Text = "攻撃回数増加"
        Me.elemCheck58.UseVisualStyleBackColor = True
        '
        'elemCheck57
        '
        Me.elemCheck57.AutoSize = True
        Me.elemCheck57.Location = New System.Drawing.Point(201, 28)
        Me.elemCheck57.Name = "elemCheck57"
        Me.elemCheck57.Size = New System.Drawing.Size(96, 16)
        Me.elemCheck57.TabIndex = 7
        Me.elemCheck57.Text = "攻撃対象増加"
        Me.elemCheck57.UseVisualStyleBackColor = True
        '
        'elemCheck56
        '
        Me.elemCheck56.AutoSize = True
        Me.elemCheck56.Location = New System.Drawing.Point(6, 28)
        Me.elemCheck56.Name = "elemCheck56"
        Me.elemCheck56.Size = New System.Drawing.Size(84, 16)
        Me.elemCheck56.TabIndex = 6
        Me.elemCheck56.Text = "複数回攻撃"
        Me.elemCheck56.UseVisualStyleBackColor = True
        '
        'elemCheck55
        '
        Me.elemCheck55.AutoSize = True
        Me.elemCheck55.Location = New System.Drawing.Point(259, 6)
        Me.elemCheck55.Name = "elemCheck55"
        Me.elemCheck55.Size = New System.Drawing.Size(85, 16)
        Me.elemCheck55.TabIndex = 5
        Me.elemCheck55.Text = "追加ダメージ"
        Me.elemCheck55.UseVisualStyleBackColor = True
        '
        'elemCheck54
        '
        Me.elemCheck54.AutoSize = True
        Me.elemCheck54.Location = New System.Drawing.Point(168, 6)
        Me.elemCheck54.Name = "elemCheck54"
        Me.elemCheck54.Size = New System.Drawing.Size(85, 16)
        Me.elemCheck54.TabIndex = 4
        Me.elemCheck54.Text = "ダメージ効果"
        Me.elemCheck54.UseVisualStyleBackColor = True
        '
        'elemCheck53
        '
        Me.elemCheck53.AutoSize = True
        Me.elemCheck53.Location = New System.Drawing.Point(104, 6)
        Me.elemCheck53.Name = "elemCheck53"
        Me.elemCheck53.Size = New System.Drawing.Size(63, 16)
        Me.elemCheck53.TabIndex = 3
        Me.elemCheck53.Text = "HP依存"
        Me.elemCheck53.UseVisualStyleBackColor = True
        '
        'elemCheck52
        '
        Me.elemCheck52.AutoSize = True
        Me.elemCheck52.Location = New System.Drawing.Point(6, 6)
        Me.elemCheck52.Name = "elemCheck52"
        Me.elemCheck52.Size = New System.Drawing.Size(84, 16)
        Me.elemCheck52.TabIndex = 2
        Me.elemCheck52.Text = "攻撃力依存"
        Me.elemCheck52.UseVisualStyleBackColor = True
        '
        'searchPage4
        '
        Me.searchPage4.BackColor = System.Drawing.Color.OldLace
        Me.searchPage4.Controls.Add(Me.Label18)
        Me.searchPage4.Controls.Add(Me.elemCheck90)
        Me.searchPage4.Controls.Add(Me.elemCheck71)
        Me.searchPage4.Controls.Add(Me.elemCheck88)
        Me.searchPage4.Controls.Add(Me.elemCheck64)
        Me.searchPage4.Controls.Add(Me.elemCheck89)
        Me.searchPage4.Controls.Add(Me.elemCheck70)
        Me.searchPage4.Controls.Add(Me.elemCheck87)
        Me.searchPage4.Controls.Add(Me.elemCheck86)
        Me.searchPage4.Controls.Add(Me.elemCheck85)
        Me.searchPage4.Controls.Add(Me.elemCheck84)
        Me.searchPage4.Controls.Add(Me.Label13)
        Me.searchPage4.Controls.Add(Me.Label6)
        Me.searchPage4.Controls.Add(Me.elemCheck83)
        Me.searchPage4.Controls.Add(Me.elemCheck82)
        Me.searchPage4.Controls.Add(Me.elemCheck81)
        Me.searchPage4.Controls.Add(Me.Label5)
        Me.searchPage4.Controls.Add(Me.elemCheck80)
        Me.searchPage4.Controls.Add(Me.elemCheck79)
        Me.searchPage4.Controls.Add(Me.elemCheck77)
        Me.searchPage4.Controls.Add(Me.elemCheck76)
        Me.searchPage4.Controls.Add(Me.elemCheck75)
        Me.searchPage4.Controls.Add(Me.elemCheck74)
        Me.searchPage4.Controls.Add(Me.elemCheck73)
        Me.searchPage4.Controls.Add(Me.elemCheck72)
        Me.searchPage4.Location = New System.Drawing.Point(4, 22)
        Me.searchPage4.Name = "searchPage4"
        Me.searchPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.searchPage4.Size = New System.Drawing.Size(372, 112)
        Me.searchPage4.TabIndex = 3
        Me.searchPage4.Text = "特殊2/発動条件/範囲/レアリティ"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(24, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 12)
        Me.Label18.TabIndex = 172
        Me.Label18.Text = "特殊2→"
        '
        'elemCheck90
        '
        Me.elemCheck90.AutoSize = True
        Me.elemCheck90.Location = New System.Drawing.Point(72, 6)
        Me.elemCheck90.Name = "elemCheck90"
        Me.elemCheck90.Size = New System.Drawing.Size(72, 16)
        Me.elemCheck90.TabIndex = 170
        Me.elemCheck90.Text = "移動停止"
        Me.elemCheck90.UseVisualStyleBackColor = True
        '
        'elemCheck71
        '
        Me.elemCheck71.AutoSize = True
        Me.elemCheck71.Enabled = False
        Me.elemCheck71.Location = New System.Drawing.Point(312, 7)
        Me.elemCheck71.Name = "elemCheck71"
        Me.elemCheck71.Size = New System.Drawing.Size(57, 16)
        Me.elemCheck71.TabIndex = 21
        Me.elemCheck71.Text = "身隠し"
        Me.elemCheck71.UseVisualStyleBackColor = True
        Me.elemCheck71.Visible = False
        '
        'elemCheck88
        '
        Me.elemCheck88.AutoSize = True
        Me.elemCheck88.Location = New System.Drawing.Point(254, 7)
        Me.elemCheck88.Name = "elemCheck88"
        Me.elemCheck88.Size = New System.Drawing.Size(62, 16)
        Me.elemCheck88.TabIndex = 22
        Me.elemCheck88.Text = "ゴールド"
        Me.elemCheck88.UseVisualStyleBackColor = True
        '
        'elemCheck64
        '
        Me.elemCheck64.AutoSize = True
        Me.elemCheck64.Location = New System.Drawing.Point(150, 27)
        Me.elemCheck64.Name = "elemCheck64"
        Me.elemCheck64.Size = New System.Drawing.Size(73, 16)
        Me.elemCheck64.TabIndex = 14
        Me.elemCheck64.Text = "被ダメージ"
        Me.elemCheck64.UseVisualStyleBackColor = True
        '
        'elemCheck89
        '
        Me.elemCheck89.AutoSize = True
        Me.elemCheck89.Location = New System.Drawing.Point(150, 7)
        Me.elemCheck89.Name = "elemCheck89"
        Me.elemCheck89.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck89.TabIndex = 171
        Me.elemCheck89.Text = "昇格"
        Me.elemCheck89.UseVisualStyleBackColor = True
        '
        'elemCheck70
        '
        Me.elemCheck70.AutoSize = True
        Me.elemCheck70.Location = New System.Drawing.Point(200, 7)
        Me.elemCheck70.Name = "elemCheck70"
        Me.elemCheck70.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck70.TabIndex = 20
        Me.elemCheck70.Text = "捕虜"
        Me.elemCheck70.UseVisualStyleBackColor = True
        '
        'elemCheck87
        '
        Me.elemCheck87.AutoSize = True
        Me.elemCheck87.Location = New System.Drawing.Point(246, 94)
        Me.elemCheck87.Name = "elemCheck87"
        Me.elemCheck87.Size = New System.Drawing.Size(72, 16)
        Me.elemCheck87.TabIndex = 20
        Me.elemCheck87.Text = "伝説勇士"
        Me.elemCheck87.UseVisualStyleBackColor = True
        '
        'elemCheck86
        '
        Me.elemCheck86.AutoSize = True
        Me.elemCheck86.Location = New System.Drawing.Point(192, 94)
        Me.elemCheck86.Name = "elemCheck86"
        Me.elemCheck86.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck86.TabIndex = 19
        Me.elemCheck86.Text = "勇士"
        Me.elemCheck86.UseVisualStyleBackColor = True
        '
        'elemCheck85
        '
        Me.elemCheck85.AutoSize = True
        Me.elemCheck85.Location = New System.Drawing.Point(138, 94)
        Me.elemCheck85.Name = "elemCheck85"
        Me.elemCheck85.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck85.TabIndex = 18
        Me.elemCheck85.Text = "融合"
        Me.elemCheck85.UseVisualStyleBackColor = True
        '
        'elemCheck84
        '
        Me.elemCheck84.AutoSize = True
        Me.elemCheck84.Location = New System.Drawing.Point(72, 94)
        Me.elemCheck84.Name = "elemCheck84"
        Me.elemCheck84.Size = New System.Drawing.Size(60, 16)
        Me.elemCheck84.TabIndex = 17
        Me.elemCheck84.Text = "イベント"
        Me.elemCheck84.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 12)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "レアリティ→"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "発動条件→"
        '
        'elemCheck83
        '
        Me.elemCheck83.AutoSize = True
        Me.elemCheck83.Location = New System.Drawing.Point(288, 72)
        Me.elemCheck83.Name = "elemCheck83"
        Me.elemCheck83.Size = New System.Drawing.Size(60, 16)
        Me.elemCheck83.TabIndex = 14
        Me.elemCheck83.Text = "ランダム"
        Me.elemCheck83.UseVisualStyleBackColor = True
        '
        'elemCheck82
        '
        Me.elemCheck82.AutoSize = True
        Me.elemCheck82.Location = New System.Drawing.Point(234, 72)
        Me.elemCheck82.Name = "elemCheck82"
        Me.elemCheck82.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck82.TabIndex = 13
        Me.elemCheck82.Text = "全体"
        Me.elemCheck82.UseVisualStyleBackColor = True
        '
        'elemCheck81
        '
        Me.elemCheck81.AutoSize = True
        Me.elemCheck81.Location = New System.Drawing.Point(180, 72)
        Me.elemCheck81.Name = "elemCheck81"
        Me.elemCheck81.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck81.TabIndex = 12
        Me.elemCheck81.Text = "隣接"
        Me.elemCheck81.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "効果範囲→"
        '
        'elemCheck80
        '
        Me.elemCheck80.AutoSize = True
        Me.elemCheck80.Location = New System.Drawing.Point(126, 72)
        Me.elemCheck80.Name = "elemCheck80"
        Me.elemCheck80.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck80.TabIndex = 10
        Me.elemCheck80.Text = "部屋"
        Me.elemCheck80.UseVisualStyleBackColor = True
        '
        'elemCheck79
        '
        Me.elemCheck79.AutoSize = True
        Me.elemCheck79.Location = New System.Drawing.Point(72, 72)
        Me.elemCheck79.Name = "elemCheck79"
        Me.elemCheck79.Size = New System.Drawing.Size(48, 16)
        Me.elemCheck79.TabIndex = 9
        Me.elemCheck79.Text = "単体"
        Me.elemCheck79.UseVisualStyleBackColor = True
        '
        'elemCheck77
        '
        Me.elemCheck77.AutoSize = True
        Me.elemCheck77.Location = New System.Drawing.Point(271, 49)
        Me.elemCheck77.Name = "elemCheck77"
        Me.elemCheck77.Size = New System.Drawing.Size(84, 16)
        Me.elemCheck77.TabIndex = 7
        Me.elemCheck77.Text = "戦闘開始時"
        Me.elemCheck77.UseVisualStyleBackColor = True
        '
        'elemCheck76
        '
        Me.elemCheck76.AutoSize = True
        Me.elemCheck76.Location = New System.Drawing.Point(162, 49)
        Me.elemCheck76.Name = "elemCheck76"
        Me.elemCheck76.Size = New System.Drawing.Size(103, 16)
        Me.elemCheck76.TabIndex = 6
        Me.elemCheck76.Text = "ダンジョン入場時"
        Me.elemCheck76.UseVisualStyleBackColor = True
        '
        'elemCheck75
        '
        Me.elemCheck75.AutoSize = True
        Me.elemCheck75.Location = New System.Drawing.Point(72, 49)
        Me.elemCheck75.Name = "elemCheck75"
        Me.elemCheck75.Size = New System.Drawing.Size(84, 16)
        Me.elemCheck75.TabIndex = 5
        Me.elemCheck75.Text = "部屋入場時"
        Me.elemCheck75.UseVisualStyleBackColor = True
        '
        'elemCheck74
        '
        Me.elemCheck74.AutoSize = True
        Me.elemCheck74.Location = New System.Drawing.Point(295, 27)
        Me.elemCheck74.Name = "elemCheck74"
        Me.elemCheck74.Size = New System.Drawing.Size(72, 16)
        Me.elemCheck74.TabIndex = 4
        Me.elemCheck74.Text = "攻撃回数"
        Me.elemCheck74.UseVisualStyleBackColor = True
        '
        'elemCheck73
        '
        Me.elemCheck73.AutoSize = True
        Me.elemCheck73.Location = New System.Drawing.Point(229, 27)
        Me.elemCheck73.Name = "elemCheck73"
        Me.elemCheck73.Size = New System.Drawing.Size(60, 16)
        Me.elemCheck73.TabIndex = 3
        Me.elemCheck73.Text = "討伐時"
        Me.elemCheck73.UseVisualStyleBackColor = True
        '
        'elemCheck72
        '
        Me.elemCheck72.AutoSize = True
        Me.elemCheck72.Location = New System.Drawing.Point(72, 27)
        Me.elemCheck72.Name = "elemCheck72"
        Me.elemCheck72.Size = New System.Drawing.Size(60, 16)
        Me.elemCheck72.TabIndex = 2
        Me.elemCheck72.Text = "攻撃時"
        Me.elemCheck72.UseVisualStyleBackColor = True
        '
        'elemCheck78
        '
        Me.elemCheck78.AutoSize = True
        Me.elemCheck78.Enabled = False
        Me.elemCheck78.Location = New System.Drawing.Point(1224, 695)
        Me.elemCheck78.Name = "elemCheck78"
        Me.elemCheck78.Size = New System.Drawing.Size(85, 16)
        Me.elemCheck78.TabIndex = 8
        Me.elemCheck78.Text = "被ダメージ時"
        Me.elemCheck78.UseVisualStyleBackColor = True
        Me.elemCheck78.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FloralWhite
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(1052, 542)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 18)
        Me.Label14.TabIndex = 158
        Me.Label14.Tag = "editHelperLabel2-2"
        Me.Label14.Text = "Label14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FloralWhite
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(1364, 559)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(66, 19)
        Me.Button2.TabIndex = 22
        Me.Button2.Tag = "editHelperObj2-4"
        Me.Button2.Text = "全解除"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'pickelBox
        '
        Me.pickelBox.Items.Add("3")
        Me.pickelBox.Items.Add("2")
        Me.pickelBox.Items.Add("1")
        Me.pickelBox.Items.Add("0")
        Me.pickelBox.Location = New System.Drawing.Point(716, 31)
        Me.pickelBox.Name = "pickelBox"
        Me.pickelBox.Size = New System.Drawing.Size(40, 19)
        Me.pickelBox.TabIndex = 159
        Me.pickelBox.Text = "3"
        Me.pickelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(716, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 12)
        Me.Label15.TabIndex = 160
        Me.Label15.Text = "つるはし"
        '
        'scopUpper
        '
        Me.scopUpper.AutoSize = True
        Me.scopUpper.Checked = True
        Me.scopUpper.CheckState = System.Windows.Forms.CheckState.Checked
        Me.scopUpper.Location = New System.Drawing.Point(762, 12)
        Me.scopUpper.Name = "scopUpper"
        Me.scopUpper.Size = New System.Drawing.Size(74, 16)
        Me.scopUpper.TabIndex = 161
        Me.scopUpper.Text = "シャベル上"
        Me.scopUpper.UseVisualStyleBackColor = True
        '
        'scopDowner
        '
        Me.scopDowner.AutoSize = True
        Me.scopDowner.Checked = True
        Me.scopDowner.CheckState = System.Windows.Forms.CheckState.Checked
        Me.scopDowner.Location = New System.Drawing.Point(762, 34)
        Me.scopDowner.Name = "scopDowner"
        Me.scopDowner.Size = New System.Drawing.Size(74, 16)
        Me.scopDowner.TabIndex = 162
        Me.scopDowner.Text = "シャベル下"
        Me.scopDowner.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.ImageLocation = "./data/つるはし.png"
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 68)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(878, 622)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 163
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'dunSSButton
        '
        Me.dunSSButton.Location = New System.Drawing.Point(1252, 5)
        Me.dunSSButton.Name = "dunSSButton"
        Me.dunSSButton.Size = New System.Drawing.Size(90, 23)
        Me.dunSSButton.TabIndex = 164
        Me.dunSSButton.Text = "ダンジョン撮影"
        Me.dunSSButton.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(464, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(217, 40)
        Me.Label16.TabIndex = 165
        Me.Label16.Text = "手入力の禁止文字は、_(アンダーバー)、,(カンマ)、$(ドルマーク)の３つです"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(1324, 413)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 166
        Me.Label17.Text = "準備中"
        Me.Label17.Visible = False
        '
        'openSSfolderButton
        '
        Me.openSSfolderButton.Location = New System.Drawing.Point(1348, 34)
        Me.openSSfolderButton.Name = "openSSfolderButton"
        Me.openSSfolderButton.Size = New System.Drawing.Size(75, 23)
        Me.openSSfolderButton.TabIndex = 167
        Me.openSSfolderButton.Text = "保存先"
        Me.openSSfolderButton.UseVisualStyleBackColor = True
        '
        'saveQRButton
        '
        Me.saveQRButton.Location = New System.Drawing.Point(1171, 5)
        Me.saveQRButton.Name = "saveQRButton"
        Me.saveQRButton.Size = New System.Drawing.Size(75, 23)
        Me.saveQRButton.TabIndex = 168
        Me.saveQRButton.Text = "保存/出力"
        Me.saveQRButton.UseVisualStyleBackColor = True
        '
        'loadQRButton
        '
        Me.loadQRButton.Location = New System.Drawing.Point(1171, 34)
        Me.loadQRButton.Name = "loadQRButton"
        Me.loadQRButton.Size = New System.Drawing.Size(75, 23)
        Me.loadQRButton.TabIndex = 169
        Me.loadQRButton.Text = "読込"
        Me.loadQRButton.UseVisualStyleBackColor = True
        '
        'debugTextBox2
        '
        Me.debugTextBox2.Location = New System.Drawing.Point(386, 155)
        Me.debugTextBox2.Multiline = True
        Me.debugTextBox2.Name = "debugTextBox2"
        Me.debugTextBox2.Size = New System.Drawing.Size(249, 423)
        Me.debugTextBox2.TabIndex = 170
        Me.debugTextBox2.Visible = False
        '
        'loadTXButton
        '
        Me.loadTXButton.Location = New System.Drawing.Point(1090, 34)
        Me.loadTXButton.Name = "loadTXButton"
        Me.loadTXButton.Size = New System.Drawing.Size(75, 23)
        Me.loadTXButton.TabIndex = 171
        Me.loadTXButton.Text = "コード読込"
        Me.loadTXButton.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label19.Location = New System.Drawing.Point(1034, 320)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 12)
        Me.Label19.TabIndex = 172
        Me.Label19.Tag = "editHelperLabel1"
        Me.Label19.Text = "?"
        Me.tipsHowTo.SetToolTip(Me.Label19, "▼追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "検索結果からドラッグドロップ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼削除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対象を右ダブルクリック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※QRコードや文字列セーブデータに保存されます")
        Me.tipsHowTo.AutomaticDelay = 0
        Me.tipsHowTo.AutoPopDelay = 32767
        Me.tipsHowTo.InitialDelay = 200
        Me.tipsHowTo.ReshowDelay = 100
        Me.tipsHowTo.ToolTipTitle = "使い方"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label20.Location = New System.Drawing.Point(874, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(10, 12)
        Me.Label20.TabIndex = 173
        Me.Label20.Text = "?"
        Me.tipsHowTo.SetToolTip(Me.Label20, "▼編集" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左ダブルクリックまたは右上の部屋番号を選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リストからドラッグドロップで追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(スキル以外を追加可能)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼消去" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "部屋番号を右ダブルクリックで対象の内容を消去" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※手入力可能ですが内部情報に反映されません")
        '
        'resetButton
        '
        Me.resetButton.Location = New System.Drawing.Point(847, 5)
        Me.resetButton.Name = "resetButton"
        Me.resetButton.Size = New System.Drawing.Size(75, 23)
        Me.resetButton.TabIndex = 175
        Me.resetButton.Text = "全消去"
        Me.tipsHowTo.SetToolTip(Me.resetButton, "右ダブルクリックで全消去")
        Me.resetButton.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label21.Location = New System.Drawing.Point(1034, 483)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(10, 12)
        Me.Label21.TabIndex = 179
        Me.Label21.Tag = "editHelperLabel2-1"
        Me.Label21.Text = "?"
        Me.tipsHowTo.SetToolTip(Me.Label21, "▼追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ドラッグドロップで各入力欄へ項目を追加できます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼検索" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在、OR検索のみに対応していま" &
        "す" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'captionCheck
        '
        Me.captionCheck.AutoSize = True
        Me.captionCheck.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.captionCheck.Location = New System.Drawing.Point(1415, 524)
        Me.captionCheck.Name = "captionCheck"
        Me.captionCheck.Size = New System.Drawing.Size(15, 14)
        Me.captionCheck.TabIndex = 174
        Me.captionCheck.Tag = "editHelperObj2-2"
        Me.tipsCaptionCheck.SetToolTip(Me.captionCheck, "説明文を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アップデートで変更されていたり、実際の挙動とは異なる可能性があります。")
        Me.captionCheck.UseVisualStyleBackColor = False
        '
        'tipsCaptionCheck
        '
        Me.tipsCaptionCheck.AutoPopDelay = 30000
        Me.tipsCaptionCheck.InitialDelay = 100
        Me.tipsCaptionCheck.ReshowDelay = 100
        '
        'saveTextBox
        '
        Me.saveTextBox.Location = New System.Drawing.Point(928, 7)
        Me.saveTextBox.Name = "saveTextBox"
        Me.saveTextBox.Size = New System.Drawing.Size(236, 19)
        Me.saveTextBox.TabIndex = 176
        '
        'codeClearButton
        '
        Me.codeClearButton.Location = New System.Drawing.Point(1009, 34)
        Me.codeClearButton.Name = "codeClearButton"
        Me.codeClearButton.Size = New System.Drawing.Size(75, 23)
        Me.codeClearButton.TabIndex = 177
        Me.codeClearButton.Text = "クリア"
        Me.codeClearButton.UseVisualStyleBackColor = True
        '
        'codeCopyButton
        '
        Me.codeCopyButton.Location = New System.Drawing.Point(928, 34)
        Me.codeCopyButton.Name = "codeCopyButton"
        Me.codeCopyButton.Size = New System.Drawing.Size(75, 23)
        Me.codeCopyButton.TabIndex = 178
        Me.codeCopyButton.Text = "コピー"
        Me.codeCopyButton.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(1303, 321)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 12)
        Me.Label22.TabIndex = 180
        Me.Label22.Tag = "editHelperLabel1"
        Me.Label22.Text = "準備中"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(1460, 750)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 12)
        Me.Label23.TabIndex = 181
        Me.Label23.Text = "Label23"
        Me.Label23.Visible = False
        '
        'form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1444, 710)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.codeCopyButton)
        Me.Controls.Add(Me.codeClearButton)
        Me.Controls.Add(Me.saveTextBox)
        Me.Controls.Add(Me.resetButton)
        Me.Controls.Add(Me.captionCheck)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.loadTXButton)
        Me.Controls.Add(Me.debugTextBox2)
        Me.Controls.Add(Me.loadQRButton)
        Me.Controls.Add(Me.saveQRButton)
        Me.Controls.Add(Me.openSSfolderButton)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.dunSSButton)
        Me.Controls.Add(Me.RadioButton31)
        Me.Controls.Add(Me.scopDowner)
        Me.Controls.Add(Me.scopUpper)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.pickelBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.editAcc)
        Me.Controls.Add(Me.selectedCaption1)
        Me.Controls.Add(Me.allCheckType)
        Me.Controls.Add(Me.searchButton)
        Me.Controls.Add(Me.typeCheckac)
        Me.Controls.Add(Me.typeCheckeq)
        Me.Controls.Add(Me.elemCheck78)
        Me.Controls.Add(Me.typeChecksk)
        Me.Controls.Add(Me.typeCheckmb)
        Me.Controls.Add(Me.typeCheckrm)
        Me.Controls.Add(Me.maoSkill5)
        Me.Controls.Add(Me.testButton)
        Me.Controls.Add(Me.maoSkill4)
        Me.Controls.Add(Me.maoSkill2)
        Me.Controls.Add(Me.maoSkill3)
        Me.Controls.Add(Me.maoSkill1)
        Me.Controls.Add(Me.maoEquipPur)
        Me.Controls.Add(Me.maoPur)
        Me.Controls.Add(Me.maoEquip)
        Me.Controls.Add(Me.maoName)
        Me.Controls.Add(Me.editSkill45)
        Me.Controls.Add(Me.editSkill25)
        Me.Controls.Add(Me.editSkill35)
        Me.Controls.Add(Me.editSkill15)
        Me.Controls.Add(Me.editEquipPur5)
        Me.Controls.Add(Me.editMobPur5)
        Me.Controls.Add(Me.editEquip5)
        Me.Controls.Add(Me.editMobName5)
        Me.Controls.Add(Me.editSkill44)
        Me.Controls.Add(Me.editSkill24)
        Me.Controls.Add(Me.editSkill34)
        Me.Controls.Add(Me.editSkill14)
        Me.Controls.Add(Me.editEquipPur4)
        Me.Controls.Add(Me.editMobPur4)
        Me.Controls.Add(Me.editEquip4)
        Me.Controls.Add(Me.editMobName4)
        Me.Controls.Add(Me.roomSSButton)
        Me.Controls.Add(Me.editDataBaseButton)
        Me.Controls.Add(Me.editRoomType)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.freeListBox3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.freeListBox2)
        Me.Controls.Add(Me.freeListBox1)
        Me.Controls.Add(Me.roomPool1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.editRoomMemo)
        Me.Controls.Add(Me.DebugTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton30)
        Me.Controls.Add(Me.RadioButton29)
        Me.Controls.Add(Me.RadioButton28)
        Me.Controls.Add(Me.RadioButton27)
        Me.Controls.Add(Me.RadioButton26)
        Me.Controls.Add(Me.RadioButton25)
        Me.Controls.Add(Me.RadioButton24)
        Me.Controls.Add(Me.RadioButton23)
        Me.Controls.Add(Me.RadioButton22)
        Me.Controls.Add(Me.RadioButton21)
        Me.Controls.Add(Me.RadioButton20)
        Me.Controls.Add(Me.RadioButton19)
        Me.Controls.Add(Me.RadioButton18)
        Me.Controls.Add(Me.RadioButton17)
        Me.Controls.Add(Me.RadioButton16)
        Me.Controls.Add(Me.RadioButton15)
        Me.Controls.Add(Me.RadioButton14)
        Me.Controls.Add(Me.RadioButton13)
        Me.Controls.Add(Me.RadioButton12)
        Me.Controls.Add(Me.RadioButton11)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.RadioButton09)
        Me.Controls.Add(Me.RadioButton08)
        Me.Controls.Add(Me.RadioButton07)
        Me.Controls.Add(Me.RadioButton06)
        Me.Controls.Add(Me.RadioButton05)
        Me.Controls.Add(Me.RadioButton04)
        Me.Controls.Add(Me.RadioButton03)
        Me.Controls.Add(Me.RadioButton02)
        Me.Controls.Add(Me.RadioButton01)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.searchTextBox1)
        Me.Controls.Add(Me.searchListBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.editSkill43)
        Me.Controls.Add(Me.editSkill23)
        Me.Controls.Add(Me.editSkill33)
        Me.Controls.Add(Me.editSkill13)
        Me.Controls.Add(Me.mobLabel3)
        Me.Controls.Add(Me.editEquipPur3)
        Me.Controls.Add(Me.editMobPur3)
        Me.Controls.Add(Me.editEquip3)
        Me.Controls.Add(Me.editMobName3)
        Me.Controls.Add(Me.editSkill42)
        Me.Controls.Add(Me.editSkill22)
        Me.Controls.Add(Me.editSkill32)
        Me.Controls.Add(Me.editSkill12)
        Me.Controls.Add(Me.mobLabel2)
        Me.Controls.Add(Me.editEquipPur2)
        Me.Controls.Add(Me.editMobPur2)
        Me.Controls.Add(Me.editEquip2)
        Me.Controls.Add(Me.editMobName2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.editSkill41)
        Me.Controls.Add(Me.editSkill21)
        Me.Controls.Add(Me.editSkill31)
        Me.Controls.Add(Me.editSkill11)
        Me.Controls.Add(Me.mobLabel1)
        Me.Controls.Add(Me.editEquipPur1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.editMobPur1)
        Me.Controls.Add(Me.editEquip1)
        Me.Controls.Add(Me.editMobName1)
        Me.Controls.Add(Me.editRoomName)
        Me.Controls.Add(Me.Room31)
        Me.Controls.Add(Me.Room30)
        Me.Controls.Add(Me.Room29)
        Me.Controls.Add(Me.Room28)
        Me.Controls.Add(Me.Room27)
        Me.Controls.Add(Me.Room26)
        Me.Controls.Add(Me.Room25)
        Me.Controls.Add(Me.Room24)
        Me.Controls.Add(Me.Room23)
        Me.Controls.Add(Me.Room22)
        Me.Controls.Add(Me.Room21)
        Me.Controls.Add(Me.Room20)
        Me.Controls.Add(Me.Room19)
        Me.Controls.Add(Me.Room18)
        Me.Controls.Add(Me.Room17)
        Me.Controls.Add(Me.Room16)
        Me.Controls.Add(Me.Room15)
        Me.Controls.Add(Me.Room14)
        Me.Controls.Add(Me.Room13)
        Me.Controls.Add(Me.Room12)
        Me.Controls.Add(Me.Room11)
        Me.Controls.Add(Me.Room10)
        Me.Controls.Add(Me.Room09)
        Me.Controls.Add(Me.Room08)
        Me.Controls.Add(Me.Room07)
        Me.Controls.Add(Me.Room06)
        Me.Controls.Add(Me.Room05)
        Me.Controls.Add(Me.Room04)
        Me.Controls.Add(Me.Room03)
        Me.Controls.Add(Me.Room02)
        Me.Controls.Add(Me.Room01)
        Me.Controls.Add(Me.maoLabel)
        Me.Controls.Add(Me.mobLabel5)
        Me.Controls.Add(Me.mobLabel4)
        Me.Controls.Add(Me.searchTab1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Enabled = False
        Me.Name = "form1"
        Me.Text = "prirorioDumMakerTool"
        Me.searchTab1.ResumeLayout(False)
        Me.searchPage1.ResumeLayout(False)
        Me.searchPage1.PerformLayout()
        Me.searchPage2.ResumeLayout(False)
        Me.searchPage2.PerformLayout()
        Me.searchPage3.ResumeLayout(False)
        Me.searchPage3.PerformLayout()
        Me.searchPage4.ResumeLayout(False)
        Me.searchPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
