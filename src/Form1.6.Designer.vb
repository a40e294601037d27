Partial Class form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents editSkill15 As System.Windows.Forms.TextBox
    Friend WithEvents mobLabel5 As System.Windows.Forms.Label
    Friend WithEvents editEquipPur5 As System.Windows.Forms.TextBox
    Friend WithEvents editMobPur5 As System.Windows.Forms.TextBox
    Friend WithEvents editEquip5 As System.Windows.Forms.TextBox
    Friend WithEvents editMobName5 As System.Windows.Forms.TextBox
    Friend WithEvents maoSkill4 As System.Windows.Forms.TextBox
    Friend WithEvents maoSkill2 As System.Windows.Forms.TextBox
    Friend WithEvents maoSkill3 As System.Windows.Forms.TextBox
    Friend WithEvents maoSkill1 As System.Windows.Forms.TextBox
    Friend WithEvents maoLabel As System.Windows.Forms.Label
    Friend WithEvents maoEquipPur As System.Windows.Forms.TextBox
    Friend WithEvents maoPur As System.Windows.Forms.TextBox
    Friend WithEvents maoEquip As System.Windows.Forms.TextBox
    Friend WithEvents maoName As System.Windows.Forms.TextBox
    Friend WithEvents testButton As System.Windows.Forms.Button
    Friend WithEvents maoSkill5 As System.Windows.Forms.TextBox
    Friend WithEvents typeCheckrm As System.Windows.Forms.CheckBox
    Friend WithEvents typeCheckmb As System.Windows.Forms.CheckBox
    Friend WithEvents typeChecksk As System.Windows.Forms.CheckBox
    Friend WithEvents typeCheckeq As System.Windows.Forms.CheckBox
    Friend WithEvents typeCheckac As System.Windows.Forms.CheckBox
    Friend WithEvents searchButton As System.Windows.Forms.Button
    Friend WithEvents elemCheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck4 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck5 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck6 As System.Windows.Forms.CheckBox
    Friend WithEvents allCheckType As System.Windows.Forms.CheckBox
    Friend WithEvents selectedCaption1 As System.Windows.Forms.Label
    Friend WithEvents editAcc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents searchPage1 As System.Windows.Forms.TabPage
End Class
