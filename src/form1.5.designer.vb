Partial Class form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DebugTextBox As System.Windows.Forms.TextBox
    Friend WithEvents editRoomMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents roomPool1 As System.Windows.Forms.ListBox
    Friend WithEvents freeListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents freeListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents freeListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents editRoomType As System.Windows.Forms.Label
    Friend WithEvents editDataBaseButton As System.Windows.Forms.Button
    Friend WithEvents roomSSButton As System.Windows.Forms.Button
    Friend WithEvents editSkill44 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill24 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill34 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill14 As System.Windows.Forms.TextBox
    Friend WithEvents mobLabel4 As System.Windows.Forms.Label
    Friend WithEvents editEquipPur4 As System.Windows.Forms.TextBox
    Friend WithEvents editMobPur4 As System.Windows.Forms.TextBox
    Friend WithEvents editEquip4 As System.Windows.Forms.TextBox
    Friend WithEvents editMobName4 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill45 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill25 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill35 As System.Windows.Forms.TextBox
End Class
