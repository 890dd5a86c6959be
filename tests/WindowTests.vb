''' <summary>
''' The window's start and the choices of class, unit, rank and character data. The numbers come
''' from the sample tables in src/rsc.
''' </summary>
Public Class WindowTests
    Inherits Start

    <Fact> Public Sub StartsOnInfWithItsFirstUnitRankAndBaseStats()
        ' The expected values below follow from the starting character data of Level 1, Tactics 5
        ' and Mech Apt 5, and the other tests build on these same values.
        Assert.Equal("INF", Form.DataClass.Text)
        Assert.Equal("ヒューマノイド", Form.DataUnit.Text)
        Assert.Equal("無印", Form.DataRank.Text)
        Assert.Equal("ヒューマノイド", Form.LabelClass.Text)
        ' Weight 80 and space 50 with Mech Apt 5: Int(80 + 80 * 5 / 120) and Int(50 + 50 * 5 / 120).
        Assert.Equal("83", Form.LabelMaxWeight.Text)
        Assert.Equal("52", Form.LabelMaxSpace.Text)
        ' Health 100 plus Level 1 * 3 and Tactics 5 * 3.
        Assert.Equal("118", Form.LabelHealth.Text)
        ' Armor, view, speed and tech are not scaled by character data here; tech 2 is Level 1
        ' plus one from Education, with Int(5 / 10) adding nothing for Mech Apt.
        Assert.Equal("10", Form.LabelArmor.Text)
        Assert.Equal("10", Form.LabelView.Text)
        Assert.Equal("3", Form.LabelSpeed.Text)
        Assert.Equal("2", Form.LabelTech.Text)
        Assert.Equal("Engine INF 1", Form.DataGridEngine.Item(0, 0))
        Assert.Equal("Weapon HUM 1", Form.DataGridWeapon.Item(0, 0))
    End Sub

    <Fact> Public Sub ChoosingAClassRefillsTheUnitsAndThePartGrids()
        ' Index 1 is the MOB class, so every part grid's first row carries the MOB tag.
        Form.DataClass.SelectedIndex = 1
        Assert.Equal(10, Form.DataUnit.Items.Count)
        Assert.Equal("ライトバイク", Form.LabelClass.Text)
        For Each Grid As DataGrid In New DataGrid() {Form.DataGridEngine, Form.DataGridPower, Form.DataGridComp, Form.DataGridArmor, Form.DataGridSensor}
            Assert.EndsWith(" MOB 1", CStr(Grid.Item(0, 0)))
        Next

        ' AVI picks its part grids per unit, and has no armor.
        Form.DataClass.SelectedIndex = 2
        Assert.Equal("ジャナク", Form.DataUnit.Text)
        Assert.Equal("Engine AVI 1", Form.DataGridEngine.Item(0, 0))
        Assert.Equal(0, Form.DatasetEquip.Armor.Rows.Count)
    End Sub

    <Fact> Public Sub ChoosingAUnitRefillsWeaponsMiscAndRanksAndEmptiesTheSlots()
        ' A part goes into a slot first, so the Empty name and zero weight after the unit change
        ' show that the slot was cleared.
        DoubleClickRow(Form.DataGridEngine, 0)
        Assert.Equal(7, Form.DataRank.Items.Count)

        Form.DataUnit.SelectedIndex = 1
        Assert.Equal("Weapon RGN 1", Form.DataGridWeapon.Item(0, 0))
        Assert.Equal("Misc1 INF 1", Form.DataGridMisc1.Item(0, 0))
        Assert.Equal("Misc2 RGN 1", Form.DataGridMisc2.Item(0, 0))
        ' The second unit has 5 ranks against the first unit's 7, and the rank resets to the first
        ' one.
        Assert.Equal(5, Form.DataRank.Items.Count)
        Assert.Equal("無印", Form.DataRank.Text)
        Assert.Equal("Empty", Form.LabelEngineName.Text)
        Assert.Equal("0", Form.LabelWeight.Text)
    End Sub

    <Fact> Public Sub ChoosingARankShowsThatUnitsBaseStats()
        Form.DataUnit.SelectedIndex = 13
        Form.DataRank.SelectedIndex = 4
        ' ゴーリアンV: weight 120, space 70, health 153, armor 18.
        Assert.Equal("ゴーリアンV", Form.LabelClass.Text)
        ' Mech Apt 5 still applies to the rank's base values: Int(120 + 120 * 5 / 120) = 125 and
        ' Int(70 + 70 * 5 / 120) = 72, while health is 153 + 3 + 15 = 171 and armor stays
        ' unscaled.
        Assert.Equal("125", Form.LabelMaxWeight.Text)
        Assert.Equal("72", Form.LabelMaxSpace.Text)
        Assert.Equal("171", Form.LabelHealth.Text)
        Assert.Equal("18", Form.LabelArmor.Text)
    End Sub

    <Fact> Public Sub CharacterDataRecomputesHealthTechAndLimits()
        Form.DataLevel.Value = 10
        ' Health is 100 + 10 * 3 + 5 * 3 = 145, and tech is 10 + 1 + 0 = 11.
        Assert.Equal("145", Form.LabelHealth.Text)
        Assert.Equal("11", Form.LabelTech.Text)
        Form.DataTac.Value = 20
        Assert.Equal("190", Form.LabelHealth.Text)
        Form.DataEdu.Value = 30
        Assert.Equal("20", Form.LabelTech.Text)
        Form.DataMech.Value = 60
        ' Tech becomes 10 + Int(30 / 3) + Int(60 / 10) = 26, while the limits become Int(80 + 40)
        ' and Int(50 + 25).
        Assert.Equal("26", Form.LabelTech.Text)
        Assert.Equal("120", Form.LabelMaxWeight.Text)
        Assert.Equal("75", Form.LabelMaxSpace.Text)
        ' Honor 30000 adds 3% to all but the base health: 100 + 90 * 1.03.
        Form.DataHonor.Value = 30000
        Assert.Equal("192", Form.LabelHealth.Text)
    End Sub

    <Fact> Public Sub HonorCountsInWholeStepsOf10000()
        Form.DataLevel.Value = 120
        Form.DataTac.Value = 120
        Form.DataHonor.Value = 9999
        ' 100 + 120 * 3 + 120 * 3 = 820, and 9999 gives no step yet.
        Assert.Equal("820", Form.LabelHealth.Text)
        Form.DataHonor.Value = 10000
        ' One step adds 1%: 100 + 720 * 1.01 = 827.2, floored to 827.
        Assert.Equal("827", Form.LabelHealth.Text)
        Form.DataHonor.Value = 19999
        Assert.Equal("827", Form.LabelHealth.Text)
    End Sub

    <Fact> Public Sub TechLevelFloorsEachPart()
        ' Level 1 + Int(8 / 3) + Int(19 / 10)
        Form.DataEdu.Value = 8
        Form.DataMech.Value = 19
        Assert.Equal("4", Form.LabelTech.Text)
        Form.DataEdu.Value = 9
        Form.DataMech.Value = 20
        ' 1 + Int(9 / 3) + Int(20 / 10) = 6, so each part's floor is crossed separately.
        Assert.Equal("6", Form.LabelTech.Text)
    End Sub

    <Fact> Public Sub MechAptRaisesMaxWeightAndSpaceByBaseOver120AStep()
        Form.DataMech.Value = 7
        ' Int(80 + 4.67) = 84 and Int(50 + 2.92) = 52, while Mech Apt 120 doubles both bases.
        Assert.Equal("84", Form.LabelMaxWeight.Text)
        Assert.Equal("52", Form.LabelMaxSpace.Text)
        Form.DataMech.Value = 120
        Assert.Equal("160", Form.LabelMaxWeight.Text)
        Assert.Equal("100", Form.LabelMaxSpace.Text)
    End Sub
End Class
