Partial Public Class TCLS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with a Handles clause, so renaming or
    ''' removing a field breaks every handler that names it.
    ''' </summary>
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' Styles find their table by mapping name, and DatasetEquip names each table after the style
    ''' meant to show it, so renaming either side leaves the grid drawing that table with default
    ''' columns instead of this style.
    ''' </summary>
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTableStyle4 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTableStyle5 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' The DoubleClick handlers call Item(row, column) with fixed numbers, and the DataGrid
    ''' resolves that number through the column styles of its table style, so a column's place
    ''' within its style decides what a handler reads. For example, the weapon handler takes EN use
    ''' from index 8, which must be the ninth column style, after Name, TechLv, FP, CD, FP/s, Range,
    ''' Target and Attrib.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' Indexes count from zero over the column styles. In the engine table EN use sits at 4 because
    ''' Name, TechLv, Health and Power come first; the handler never reads index 3 but still depends
    ''' on its place.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' Armor rows carry Attrib before EN use, so the armor handler reads EN use at 5 and complexity
    ''' at 8 where the engine handler reads 4 and 7. A style without Attrib would make armor read
    ''' weight as EN use.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn22 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn23 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn24 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn25 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn26 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn27 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn28 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn29 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn30 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn31 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn32 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn33 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn34 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn35 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn36 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn37 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn38 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn39 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn40 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn41 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn42 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn43 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn44 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' Removing a column style from a table style drops it from the index count, so every later
    ''' column a handler reads moves down by one.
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
    ''' <summary>
    ''' The two extra-part handlers read only indexes 0, 1, 5, 6 and 7. Note is last and after all
    ''' of them, so only the first eight columns must keep their places.
    ''' </summary>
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
    ''' <summary>
    ''' Each name label's Text is the only place the equipped part's name is kept; the slot fields
    ''' hold just its numbers, and unequipping writes "Empty" here.
    ''' </summary>
    Friend WithEvents LabelMisc1Name As System.Windows.Forms.Label
    Friend WithEvents LabelSensorName As System.Windows.Forms.Label
    Friend WithEvents LabelArmorName As System.Windows.Forms.Label
    Friend WithEvents LabelCompName As System.Windows.Forms.Label
    ''' <summary>
    ''' Foreground colour on these labels is the tech warning. CheckTech sets every one of them on
    ''' each call, while each UnEquip function resets only its own label to ControlText.
    ''' </summary>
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
    ''' <summary>
    ''' Its handler calls UnEquipEngine, which recomputes health with engine health 0. With base
    ''' 200, level 10, tactics 5, no armor and honor 25000, health becomes 200 + 45 * 1.02 = 245.9,
    ''' shown as 245.
    ''' </summary>
    Friend WithEvents ButtonUnEquipEngine As System.Windows.Forms.Button

    Friend WithEvents DataGridTextBoxColumn71 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' Holds the EN use sum over engine, computer, weapon, armor and sensor, rewritten by each
    ''' EquipBasicDataUpdate. Engine 10, computer 5 and weapon 20 show 35. Unlike weight, space and
    ''' complexity it is never compared with a limit, and that update leaves its colour alone.
    ''' </summary>
    Friend WithEvents LabelEnUse As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Gets the weapon's Range cell at index 5 and is blanked by UnEquipWeapon. It stays apart from
    ''' LabelView, whose sum uses only base view, sensor range and the stored extra range.
    ''' </summary>
    Friend WithEvents LabelRange As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal limited to Minimum through Maximum (0 to 100 unless set
    ''' elsewhere), so code that reads it as a level must convert it.
    ''' </summary>
    Friend WithEvents DataEdu As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' CheckTech converts this text with CInt for each of the eight slots. CInt rounds halves to
    ''' even, so "4.5" counts as 4 and "5.5" as 6; a tech 5 part turns red under the first and stays
    ''' normal under the second.
    ''' </summary>
    Friend WithEvents LabelTech As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
#End Region

End Class
