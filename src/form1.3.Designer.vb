Partial Class form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Room31 As System.Windows.Forms.TextBox
    Friend WithEvents editRoomName As System.Windows.Forms.TextBox
    Friend WithEvents editMobName1 As System.Windows.Forms.TextBox
    Friend WithEvents editEquip1 As System.Windows.Forms.TextBox
    Friend WithEvents editMobPur1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editEquipPur1 As System.Windows.Forms.TextBox
    Friend WithEvents mobLabel1 As System.Windows.Forms.Label
    Friend WithEvents editSkill11 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill31 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill21 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill41 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editSkill42 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill22 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill32 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill12 As System.Windows.Forms.TextBox
    Friend WithEvents mobLabel2 As System.Windows.Forms.Label
    Friend WithEvents editEquipPur2 As System.Windows.Forms.TextBox
    Friend WithEvents editMobPur2 As System.Windows.Forms.TextBox
    Friend WithEvents editEquip2 As System.Windows.Forms.TextBox
    Friend WithEvents editMobName2 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill43 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill23 As System.Windows.Forms.TextBox
    Friend WithEvents editSkill33 As System.Windows.Forms.TextBox
End Class
