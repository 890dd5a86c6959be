Partial Public Class TCLS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with a Handles clause, so renaming or
    ''' removing a field breaks every handler that names it.
    ''' </summary>
    Friend WithEvents DataGridTableStyle6 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn45 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn46 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn47 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn48 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn49 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn50 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn51 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn52 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTableStyle7 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn53 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn54 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn55 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn56 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn57 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn58 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn59 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn60 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn61 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTableStyle8 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn62 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn63 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn64 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn65 As System.Windows.Forms.DataGridTextBoxColumn

    Friend WithEvents DataGridTextBoxColumn66 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn67 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn68 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn69 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn70 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' Each slot has one name label here and one unequip button below, eight of each. A new slot
    ''' needs both, or its part can be shown but not removed.
    ''' </summary>
    Friend WithEvents LabelMisc2Name As System.Windows.Forms.Label
    Friend WithEvents LabelMisc1Name As System.Windows.Forms.Label
    Friend WithEvents LabelSensorName As System.Windows.Forms.Label
    Friend WithEvents LabelArmorName As System.Windows.Forms.Label
    Friend WithEvents LabelCompName As System.Windows.Forms.Label
    Friend WithEvents LabelWeaponName As System.Windows.Forms.Label
    Friend WithEvents LabelPowerName As System.Windows.Forms.Label
    Friend WithEvents LabelEngineName As System.Windows.Forms.Label
    ''' <summary>
    ''' These buttons only raise Click; which slot they clear depends on the handler bound to each
    ''' one.
    ''' </summary>
    Friend WithEvents ButtonUnEquipMisc2 As System.Windows.Forms.Button
    Friend WithEvents ButtonUnEquipMisc1 As System.Windows.Forms.Button
    Friend WithEvents ButtonUnEquipSensor As System.Windows.Forms.Button
    Friend WithEvents ButtonUnEquipArmor As System.Windows.Forms.Button
    Friend WithEvents ButtonUnEquipComp As System.Windows.Forms.Button
    Friend WithEvents ButtonUnEquipWeapon As System.Windows.Forms.Button
    Friend WithEvents ButtonUnEquipPower As System.Windows.Forms.Button
    Friend WithEvents ButtonUnEquipEngine As System.Windows.Forms.Button

    Friend WithEvents DataGridTextBoxColumn71 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents LabelEnUse As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LabelRange As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal limited to Minimum through Maximum (0 to 100 unless set
    ''' elsewhere), so code that reads it as a level must convert it.
    ''' </summary>
    Friend WithEvents DataEdu As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelTech As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
#End Region

End Class
