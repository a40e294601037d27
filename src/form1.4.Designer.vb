Partial Class form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents editSkill13 As TextBox
    Friend WithEvents mobLabel3 As Label
    Friend WithEvents editEquipPur3 As TextBox
    Friend WithEvents editMobPur3 As TextBox
    Friend WithEvents editEquip3 As TextBox
    Friend WithEvents editMobName3 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents searchListBox1 As ListBox
    Friend WithEvents searchTextBox1 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents RadioButton01 As RadioButton
    Friend WithEvents RadioButton02 As RadioButton
    Friend WithEvents RadioButton03 As RadioButton
    Friend WithEvents RadioButton04 As RadioButton
    Friend WithEvents RadioButton05 As RadioButton
    Friend WithEvents RadioButton06 As RadioButton
    Friend WithEvents RadioButton07 As RadioButton
    Friend WithEvents RadioButton08 As RadioButton
    Friend WithEvents RadioButton09 As RadioButton
    Friend WithEvents RadioButton10 As RadioButton
    Friend WithEvents RadioButton11 As RadioButton
    Friend WithEvents RadioButton12 As RadioButton
    Friend WithEvents RadioButton13 As RadioButton
    Friend WithEvents RadioButton14 As RadioButton
    Friend WithEvents RadioButton15 As RadioButton
    Friend WithEvents RadioButton16 As RadioButton
    Friend WithEvents RadioButton17 As RadioButton
    Friend WithEvents RadioButton18 As RadioButton
    Friend WithEvents RadioButton19 As RadioButton
    Friend WithEvents RadioButton20 As RadioButton
    Friend WithEvents RadioButton21 As RadioButton
    Friend WithEvents RadioButton22 As RadioButton
    Friend WithEvents RadioButton23 As RadioButton
    Friend WithEvents RadioButton24 As RadioButton

End Class
