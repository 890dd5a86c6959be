' Keeps a unit loadout screen's displayed stats in step with the parts chosen in eight equipment
' grids. UnitDataUpdate stores a unit's base figures and derives the weight and space limits.
' Double-clicking a row in a slot's grid copies that row's cells into the slot's fields and
' labels, recolours part names through CheckTech, and then calls EquipBasicDataUpdate, which sums
' the stored fields into EN use, weight, space and complexity and marks totals over their limit in
' red. The UnEquip methods zero a slot's fields and rerun the same update, and the DataUnitAdd and
' DataRankAdd functions refill the selection lists. Option Strict Off lets grid cells and numeric
' results be assigned to labels and Integer fields by implicit conversion.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class TCLS
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Expects at least six entries, in the order weight, space, health, armor, view, speed; a
	''' shorter array throws IndexOutOfRangeException. It also recomputes every stat label built
	''' from base values, reading the current slot fields, so part health, armor and range are
	''' included as they stand at the time of the call.
	''' </summary>
	Public Function UnitDataUpdate(ByVal BaseStatus() As Integer) As Integer
		'BaseStatus をもとに、データ更新
		
		PublicBaseWeight = BaseStatus(0)
		PublicBaseSpace = BaseStatus(1)
		PublicBaseHealth = BaseStatus(2)
		PublicBaseArmor = BaseStatus(3)
		PublicBaseView = BaseStatus(4)
		PublicBaseSpeed = BaseStatus(5)
		
		'最大重量、スペースの算出
		PublicMaxWeight = Int(PublicBaseWeight + PublicBaseWeight * DataMech.Value / 120)
		LabelMaxWeight.Text = PublicMaxWeight
		PublicMaxSpace = Int(PublicBaseSpace + PublicBaseSpace * DataMech.Value / 120)
		LabelMaxSpace.Text = PublicMaxSpace
		Dim Cha_HealthPar As Integer
		' Honor gives one health percent per full 10000: an honor of 25000 gives 2.5, floored to
		' 2, so the multiplier below is 1.02.
		Cha_HealthPar = Int(DataHonor.Value / 10000)
		' Only the level, tactics and part-health sum is scaled by the honor percent; base health
		' is added unscaled. With base 100, level 10, tac 5, engine 20 and armor 30: 100 + 95*1.02
		' = 196.9, shown as 196. The same formula is repeated in the engine and armor handlers and
		' in UnEquipEngine and UnEquipArmor, so a change must be made in all five places.
		LabelHealth.Text = Int( _
			PublicBaseHealth + _
			(DataLevel.Value * 3 + DataTac.Value * 3 + PublicEngineHealth + PublicArmorHealth) _
			* (1 + Cha_HealthPar / 100))
		LabelArmor.Text = PublicBaseArmor + PublicArmorArmor
		' Base view and base speed use floating division by 20, so some values show decimals; for
		' example, 150/20 shows 7.5. Sensor and misc range are added after the division and are
		' not scaled.
		LabelView.Text = PublicBaseView / 20 + PublicSensorRange + PublicMiscRange
		LabelSpeed.Text = PublicBaseSpeed / 20
		
	End Function
	
	''' <summary>
	''' Clears before adding, so calling it again replaces the list instead of appending to it; it
	''' supplies 14 names in a fixed order.
	''' </summary>
	Public Function DataUnitAddInf()
		DataUnit.Items.Clear()
		
		DataUnit.Items.Add("ヒューマノイド")
		DataUnit.Items.Add("レールガンナー")
		DataUnit.Items.Add("バズノイド")
		DataUnit.Items.Add("ツインバルカン")
		DataUnit.Items.Add("エクソノイド")
		DataUnit.Items.Add("ティラノイド")
		
		DataUnit.Items.Add("ジャイアント")
		DataUnit.Items.Add("ブレイドー")
		DataUnit.Items.Add("ブラド")
		DataUnit.Items.Add("ファントム")
		DataUnit.Items.Add("スナイパー")
		DataUnit.Items.Add("GTAロケットランチャー")
		DataUnit.Items.Add("シャーク")
		DataUnit.Items.Add("ゴーリアン")
	End Function
	
	''' <summary>
	''' Same clear-and-fill pattern as DataUnitAddInf, with 10 names.
	''' </summary>
	Public Function DataUnitAddMob()
		DataUnit.Items.Clear()
		
		DataUnit.Items.Add("ライトバイク")
		DataUnit.Items.Add("ホバーレイド")
		DataUnit.Items.Add("ライトキャノンタンク")
		DataUnit.Items.Add("ミディアムタンク")
		DataUnit.Items.Add("ヘビータンク")
		DataUnit.Items.Add("アティラリ")
		DataUnit.Items.Add("トール")
		DataUnit.Items.Add("バリスタ")
		DataUnit.Items.Add("デューク")
		DataUnit.Items.Add("スプキデューク")
		
	End Function
	
	''' <summary>
	''' Same clear-and-fill pattern, with 10 names.
	''' </summary>
	Public Function DataUnitAddAvi()
		DataUnit.Items.Clear()
		
		DataUnit.Items.Add("ジャナク")
		DataUnit.Items.Add("エロムブレー")
		DataUnit.Items.Add("サンダーボルト")
		DataUnit.Items.Add("エクソリオン")
		DataUnit.Items.Add("ファイヤーイーグル")
		DataUnit.Items.Add("エアロファイター")
		DataUnit.Items.Add("オリオン")
		DataUnit.Items.Add("エクスキューター")
		DataUnit.Items.Add("ペリウス")
		DataUnit.Items.Add("ゼスト")
		
	End Function
	
	''' <summary>
	''' Same clear-and-fill pattern, with 9 names.
	''' </summary>
	Public Function DataUnitAddSpe()
		DataUnit.Items.Clear()
		
		DataUnit.Items.Add("ボムスクエード")
		DataUnit.Items.Add("レンジャー")
		DataUnit.Items.Add("メディック")
		DataUnit.Items.Add("リペリアー")
		DataUnit.Items.Add("ヒールジェネレーター")
		DataUnit.Items.Add("レーダースクエード")
		DataUnit.Items.Add("ディテクター")
		DataUnit.Items.Add("エクリプス")
		DataUnit.Items.Add("ドロップシップ")
	End Function
	
	''' <summary>
	''' The DataRankAdd functions differ only in how many entries they keep: 7 here, then 6, 5 and
	''' 1. Every list starts with the same entries in the same order, so an index that is valid in a
	''' shorter list names the same entry in a longer one.
	''' </summary>
	Public Function DataRankAdd7()
		DataRank.Items.Clear()
		
		DataRank.Items.Add("無印")
		DataRank.Items.Add("II")
		DataRank.Items.Add("III")
		DataRank.Items.Add("IV")
		DataRank.Items.Add("V")
		DataRank.Items.Add("VI")
		DataRank.Items.Add("S+")
		
	End Function
	
	Public Function DataRankAdd6()
		DataRank.Items.Clear()
		
		DataRank.Items.Add("無印")
		DataRank.Items.Add("II")
		DataRank.Items.Add("III")
		DataRank.Items.Add("IV")
		DataRank.Items.Add("V")
		DataRank.Items.Add("VI")
		
	End Function
	
	Public Function DataRankAdd5()
		DataRank.Items.Clear()
		
		DataRank.Items.Add("無印")
		DataRank.Items.Add("II")
		DataRank.Items.Add("III")
		DataRank.Items.Add("IV")
		DataRank.Items.Add("V")
		
	End Function
	
	Public Function DataRankAdd1()
		DataRank.Items.Clear()
		
		DataRank.Items.Add("無印")
		
	End Function
	
	''' <summary>
	''' A part whose tech value is above the number in LabelTech turns its name red; an equal value
	''' passes. LabelTech must hold integer text, or CInt throws. All eight slots are rechecked on
	''' each call, so it works after any single slot changes and also after LabelTech changes.
	''' </summary>
	Public Function CheckTech()
		'TECH到達チェックとラベルフォアカラー設定
		If PublicEngineTech > CInt(LabelTech.Text) Then
			LabelEngineName.ForeColor = Color.Red
		Else
			LabelEngineName.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
		If PublicPowerTech > CInt(LabelTech.Text) Then
			LabelPowerName.ForeColor = Color.Red
		Else
			LabelPowerName.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
		If PublicCompTech > CInt(LabelTech.Text) Then
			LabelCompName.ForeColor = Color.Red
		Else
			LabelCompName.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
		If PublicWeaponTech > CInt(LabelTech.Text) Then
			LabelWeaponName.ForeColor = Color.Red
		Else
			LabelWeaponName.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
		If PublicArmorTech > CInt(LabelTech.Text) Then
			LabelArmorName.ForeColor = Color.Red
		Else
			LabelArmorName.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
		If PublicSensorTech > CInt(LabelTech.Text) Then
			LabelSensorName.ForeColor = Color.Red
		Else
			LabelSensorName.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
		If PublicMisc1Tech > CInt(LabelTech.Text) Then
			LabelMisc1Name.ForeColor = Color.Red
		Else
			LabelMisc1Name.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
		If PublicMisc2Tech > CInt(LabelTech.Text) Then
			LabelMisc2Name.ForeColor = Color.Red
		Else
			LabelMisc2Name.ForeColor = System.Drawing.SystemColors.ControlText
		End If
		
	End Function
	
	''' <summary>
	''' Reads the selected row by column position: 0 name, 1 tech, 2 health, 4 EN use, 5 weight, 6
	''' space, 7 complexity; column 3 is not read. Cells convert implicitly, so a non-numeric cell
	''' in a numeric column throws.
	''' </summary>
	Private Sub DataGridEngine_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridEngine.DoubleClick
		'エンジン
		LabelEngineName.Text = DataGridEngine.Item(DataGridEngine.CurrentCell.RowNumber, 0)
		PublicEngineTech = DataGridEngine.Item(DataGridEngine.CurrentCell.RowNumber, 1)
		' CheckTech runs after PublicEngineTech is set, so the name colour reflects the newly
		' chosen part.
		CheckTech()
		PublicEngineHealth = DataGridEngine.Item(DataGridEngine.CurrentCell.RowNumber, 2)
		Dim Cha_HealthPar As Integer
		Cha_HealthPar = Int(DataHonor.Value / 10000)
		' Health is recomputed here because EquipBasicDataUpdate does not touch it.
		LabelHealth.Text = Int( _
			PublicBaseHealth + _
			(DataLevel.Value * 3 + DataTac.Value * 3 + PublicEngineHealth + PublicArmorHealth) _
			* (1 + Cha_HealthPar / 100))
		
		PublicEngineENuse = DataGridEngine.Item(DataGridEngine.CurrentCell.RowNumber, 4)
		PublicEngineWeight = DataGridEngine.Item(DataGridEngine.CurrentCell.RowNumber, 5)
		PublicEngineSpace = DataGridEngine.Item(DataGridEngine.CurrentCell.RowNumber, 6)
		PublicEngineComp = DataGridEngine.Item(DataGridEngine.CurrentCell.RowNumber, 7)
		
		'EN消費・重量・スペースの更新
		EquipBasicDataUpdate()
	End Sub
	
	''' <summary>
	''' Max EN and regen go straight to labels from columns 2 and 3 and are not stored. Column 4 is
	''' not read, which matches power having no EN use field in the sum.
	''' </summary>
	Private Sub DataGridPower_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridPower.DoubleClick
		'パワー
		LabelPowerName.Text = DataGridPower.Item(DataGridPower.CurrentCell.RowNumber, 0)
		PublicPowerTech = DataGridPower.Item(DataGridPower.CurrentCell.RowNumber, 1)
		CheckTech()
		LabelMaxEn.Text = DataGridPower.Item(DataGridPower.CurrentCell.RowNumber, 2)
		LabelEnRegen.Text = DataGridPower.Item(DataGridPower.CurrentCell.RowNumber, 3)
		
		PublicPowerWeight = DataGridPower.Item(DataGridPower.CurrentCell.RowNumber, 5)
		PublicPowerSpace = DataGridPower.Item(DataGridPower.CurrentCell.RowNumber, 6)
		PublicPowerComp = DataGridPower.Item(DataGridPower.CurrentCell.RowNumber, 7)
		
		'EN消費・重量・スペースの更新
		EquipBasicDataUpdate()
	End Sub
	
	Private Sub DataGridComp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridComp.DoubleClick
		'コンピュータ
		LabelCompName.Text = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 0)
		PublicCompTech = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 1)
		CheckTech()
		LabelMaxComp.Text = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 2)
		' The same column sets both the shown limit and the value used for the complexity
		' overload check.
		PublicCompMaxComp = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 2)
		
		PublicCompENuse = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 4)
		PublicCompWeight = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 5)
		PublicCompSpace = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 6)
		PublicCompComp = DataGridComp.Item(DataGridComp.CurrentCell.RowNumber, 7)
		
		'EN消費・重量・スペースの更新
		EquipBasicDataUpdate()
	End Sub
	
	''' <summary>
	''' Weapon rows are wider: display stats are in columns 2 to 5, with LabelFps taking column 4
	''' and LabelCd column 3, so the label order differs from the column order. EN use, weight,
	''' space and complexity are in columns 8 to 11, and columns 6 and 7 are not read.
	''' </summary>
	Private Sub DataGridWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridWeapon.DoubleClick
		'武装
		LabelWeaponName.Text = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 0)
		PublicWeaponTech = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 1)
		CheckTech()
		LabelFp.Text = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 2)
		LabelFps.Text = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 4)
		LabelCd.Text = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 3)
		LabelRange.Text = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 5)
		
		PublicWeaponENuse = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 8)
		PublicWeaponWeight = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 9)
		PublicWeaponSpace = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 10)
		PublicWeaponComp = DataGridWeapon.Item(DataGridWeapon.CurrentCell.RowNumber, 11)
		
		'EN消費・重量・スペースの更新
		EquipBasicDataUpdate()
	End Sub
	
	Private Sub DataGridArmor_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridArmor.DoubleClick
		'装甲
		LabelArmorName.Text = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 0)
		PublicArmorTech = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 1)
		CheckTech()
		PublicArmorHealth = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 2)
		PublicArmorArmor = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 3)
		LabelArmor.Text = PublicBaseArmor + PublicArmorArmor
		Dim Cha_HealthPar As Integer
		Cha_HealthPar = Int(DataHonor.Value / 10000)
		' Armor health is one of the two part terms in the health formula, so health is recomputed
		' here just as in the engine handler.
		LabelHealth.Text = Int( _
			PublicBaseHealth + _
			(DataLevel.Value * 3 + DataTac.Value * 3 + PublicEngineHealth + PublicArmorHealth) _
			* (1 + Cha_HealthPar / 100))
		
		' Armor columns sit one place later than in the engine table: EN use is 5 and
		' complexity is 8.
		PublicArmorENuse = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 5)
		PublicArmorWeight = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 6)
		PublicArmorSpace = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 7)
		PublicArmorComp = DataGridArmor.Item(DataGridArmor.CurrentCell.RowNumber, 8)
		
		'EN消費・重量・スペース更新
		EquipBasicDataUpdate()
	End Sub
	
	Private Sub DataGridSensor_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridSensor.DoubleClick
		'センサー
		LabelSensorName.Text = DataGridSensor.Item(DataGridSensor.CurrentCell.RowNumber, 0)
		PublicSensorTech = DataGridSensor.Item(DataGridSensor.CurrentCell.RowNumber, 1)
		CheckTech()
		' Sensor range from column 2 enters the view total; the base and misc terms keep their
		' last stored values.
		PublicSensorRange = DataGridSensor.Item(DataGridSensor.CurrentCell.RowNumber, 2)
		LabelView.Text = PublicBaseView / 20 + PublicSensorRange + PublicMiscRange
		
		PublicSensorENuse = DataGridSensor.Item(DataGridSensor.CurrentCell.RowNumber, 4)
		PublicSensorWeight = DataGridSensor.Item(DataGridSensor.CurrentCell.RowNumber, 5)
		PublicSensorSpace = DataGridSensor.Item(DataGridSensor.CurrentCell.RowNumber, 6)
		PublicSensorComp = DataGridSensor.Item(DataGridSensor.CurrentCell.RowNumber, 7)
		
		'EN消費・重量・スペース更新
		EquipBasicDataUpdate()
	End Sub
	
	''' <summary>
	''' Misc slots have no EN use field: column 4 is not read, and EquipBasicDataUpdate leaves misc
	''' out of the EN sum.
	''' </summary>
	Private Sub DataGridMisc1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridMisc1.DoubleClick
		'その他1
		LabelMisc1Name.Text = DataGridMisc1.Item(DataGridMisc1.CurrentCell.RowNumber, 0)
		PublicMisc1Tech = DataGridMisc1.Item(DataGridMisc1.CurrentCell.RowNumber, 1)
		CheckTech()
		PublicMisc1Weight = DataGridMisc1.Item(DataGridMisc1.CurrentCell.RowNumber, 5)
		PublicMisc1Space = DataGridMisc1.Item(DataGridMisc1.CurrentCell.RowNumber, 6)
		PublicMisc1Comp = DataGridMisc1.Item(DataGridMisc1.CurrentCell.RowNumber, 7)
		
		'重量・スペースの更新
		EquipBasicDataUpdate()
	End Sub
	
	''' <summary>
	''' Same column layout as Misc1: weight, space and complexity are taken from columns 5 to 7.
	''' </summary>
	Private Sub DataGridMisc2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridMisc2.DoubleClick
		'その他2
		LabelMisc2Name.Text = DataGridMisc2.Item(DataGridMisc2.CurrentCell.RowNumber, 0)
		PublicMisc2Tech = DataGridMisc2.Item(DataGridMisc2.CurrentCell.RowNumber, 1)
		CheckTech()
		PublicMisc2Weight = DataGridMisc2.Item(DataGridMisc2.CurrentCell.RowNumber, 5)
		PublicMisc2Space = DataGridMisc2.Item(DataGridMisc2.CurrentCell.RowNumber, 6)
		PublicMisc2Comp = DataGridMisc2.Item(DataGridMisc2.CurrentCell.RowNumber, 7)
		
		'EN消費・重量・スペース更新
		EquipBasicDataUpdate()
	End Sub
	
	''' <summary>
	''' EN use sums only engine, computer, weapon, armor and sensor. Weight, space and
	''' complexity sum all eight slots. It must run after the slot fields are updated, since it
	''' reads only the stored fields.
	''' </summary>
	Public Function EquipBasicDataUpdate()
		'基本的な装着装備データのアッブデートを行う関数
		Dim tmpComp As Integer
		Dim tmpWeight As Integer
		Dim tmpSpace As Integer
		
		'消費ENの算出更新
		LabelEnUse.Text = PublicEngineENuse + PublicCompENuse + PublicWeaponENuse + PublicArmorENuse + PublicSensorENuse
		
		'重量の算出と表示
		tmpWeight = PublicEngineWeight + PublicPowerWeight + PublicCompWeight + PublicWeaponWeight + PublicArmorWeight + PublicSensorWeight + PublicMisc1Weight + PublicMisc2Weight
		LabelWeight.Text = tmpWeight
		
		'スペースの算出っと表示
		tmpSpace = PublicEngineSpace + PublicPowerSpace + PublicCompSpace + PublicWeaponSpace + PublicArmorSpace + PublicSensorSpace + PublicMisc1Space + PublicMisc2Space
		LabelSpace.Text = tmpSpace
		
		'コンプの算出
		tmpComp = PublicEngineComp + PublicPowerComp + PublicCompComp + PublicWeaponComp + PublicArmorComp + PublicSensorComp + PublicMisc1Comp + PublicMisc2Comp
		' The totals are kept in locals, so the colour checks below compare the same numbers that
		' were just displayed.
		LabelComp.Text = tmpComp
		
		'色の変更
		If tmpWeight <= PublicMaxWeight Then LabelWeight.ForeColor = System.Drawing.SystemColors.ControlText Else LabelWeight.ForeColor = Color.Red
		' A total equal to its limit is not an overload. The limits are the values last set by
		' UnitDataUpdate or the computer.
		If tmpSpace <= PublicMaxSpace Then LabelSpace.ForeColor = System.Drawing.SystemColors.ControlText Else LabelSpace.ForeColor = Color.Red
        ' With no computer the limit is 0, so any positive complexity total shows red.
        If tmpComp <= PublicCompMaxComp Then LabelComp.ForeColor = System.Drawing.SystemColors.ControlText Else LabelComp.ForeColor = Color.Red
    End Function
	
	''' <summary>
	''' Click handlers only delegate, so the same reset can be called from code without an event.
	''' </summary>
	Private Sub ButtonUnEquipEngine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUnEquipEngine.Click
		UnEquipEngine()
	End Sub
	
	''' <summary>
	''' Engine health is zeroed before health is recomputed, and the four summed fields are zeroed
	''' before EquipBasicDataUpdate, since both read only the stored fields. Tech is reset and the
	''' colour is set directly instead of through CheckTech; with tech 0 the result matches
	''' CheckTech unless LabelTech holds a negative number.
	''' </summary>
	Public Function UnEquipEngine()
        Dim Cha_HealthPar As Integer
        LabelEngineName.Text = "Empty"
        PublicEngineHealth = 0
        Cha_HealthPar = Int(DataHonor.Value / 10000)
        LabelHealth.Text = Int( _
                PublicBaseHealth + _
                (DataLevel.Value * 3 + DataTac.Value * 3 + PublicEngineHealth + PublicArmorHealth) _
                * (1 + Cha_HealthPar / 100))

        PublicEngineENuse = 0
        PublicEngineWeight = 0
        PublicEngineSpace = 0
        PublicEngineComp = 0

        'EN消費・重量・スペース更新
        EquipBasicDataUpdate()

        PublicEngineTech = 0

        LabelEngineName.ForeColor = System.Drawing.SystemColors.ControlText
    End Function
	
	Private Sub ButtonUnEquipPower_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUnEquipPower.Click
		UnEquipPower()
	End Sub
	
	''' <summary>
	''' Max EN and regen exist only as label text, so blanking the labels is their whole reset.
	''' </summary>
	Public Function UnEquipPower()
		LabelPowerName.Text = "Empty"
		LabelMaxEn.Text = ""
		LabelEnRegen.Text = ""
		
		' Power adds nothing to EN use, so only weight, space and complexity are cleared.
		PublicPowerWeight = 0
		PublicPowerSpace = 0
		PublicPowerComp = 0
        
		'EN消費・重量・スペース更新
		EquipBasicDataUpdate()
		
		PublicPowerTech = 0
		
		LabelPowerName.ForeColor = System.Drawing.SystemColors.ControlText
	End Function
	
	Private Sub ButtonUnEquipComp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUnEquipComp.Click
		UnEquipComp()
	End Sub
	
	''' <summary>
	''' LabelMaxComp only shows the limit; the overload check reads PublicCompMaxComp, which is
	''' cleared separately below.
	''' </summary>
	Public Function UnEquipComp()
		LabelCompName.Text = "Empty"
		LabelMaxComp.Text = ""
		
		' Clearing the limit to 0 makes any complexity still used by other parts show red.
		PublicCompMaxComp = 0
		
		PublicCompENuse = 0
		PublicCompWeight = 0
		PublicCompSpace = 0
		PublicCompComp = 0
		
		'EN消費・重量・スペース更新
		EquipBasicDataUpdate()
		
		PublicCompTech = 0
		
		LabelCompName.ForeColor = System.Drawing.SystemColors.ControlText
	End Function
	
	Private Sub ButtonUnEquipWeapon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUnEquipWeapon.Click
		UnEquipWeapon()
	End Sub
	
	''' <summary>
	''' Weapon display stats exist only as label text and are blanked. EN use, weight, space and
	''' complexity are zeroed before the update that sums them.
	''' </summary>
	Public Function UnEquipWeapon()
		LabelWeaponName.Text = "Empty"
		LabelFp.Text = ""
		LabelFps.Text = ""
		LabelCd.Text = ""
		LabelRange.Text = ""
		
		PublicWeaponENuse = 0
		PublicWeaponWeight = 0
		PublicWeaponSpace = 0
		PublicWeaponComp = 0
		
		'EN消費・重量・スペース更新
		EquipBasicDataUpdate()
		
		PublicWeaponTech = 0
		
		LabelWeaponName.ForeColor = System.Drawing.SystemColors.ControlText
	End Function
	
	Private Sub ButtonUnEquipArmor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUnEquipArmor.Click
		UnEquipArmor()
	End Sub
	
	''' <summary>
	''' Clears both armor contributions, the flat armor added to the base and the health term, and
	''' rebuilds both labels before the weight, space and complexity totals are updated.
	''' </summary>
	Public Function UnEquipArmor()
        Dim Cha_HealthPar As Integer
        LabelArmorName.Text = "Empty"
        PublicArmorHealth = 0
        PublicArmorArmor = 0
        LabelArmor.Text = PublicBaseArmor + PublicArmorArmor
        Cha_HealthPar = Int(DataHonor.Value / 10000)
        LabelHealth.Text = Int( _
                PublicBaseHealth + _
                (DataLevel.Value * 3 + DataTac.Value * 3 + PublicEngineHealth + PublicArmorHealth) _
                * (1 + Cha_HealthPar / 100))

        PublicArmorENuse = 0
        PublicArmorWeight = 0
        PublicArmorSpace = 0
        PublicArmorComp = 0

        'EN消費・重量・スペース更新
        EquipBasicDataUpdate()

        PublicArmorTech = 0

        LabelArmorName.ForeColor = System.Drawing.SystemColors.ControlText
    End Function
	
	''' <summary>
	''' Delegates to UnEquipSensor, in the same way as the other unequip buttons.
	''' </summary>
	Private Sub ButtonUnEquipSensor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUnEquipSensor.Click
		UnEquipSensor()
	End Sub
End Class
