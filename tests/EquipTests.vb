''' <summary>
''' Equipping a part by double-clicking its row, removing it, and the totals and colors that follow.
''' </summary>
Public Class EquipTests
    Inherits Start

    ''' <summary>
    ''' EquipAll(0) opens each of the eight tabs in slot order, engine through misc2, and
    ''' double-clicks the first row of its grid.
    ''' </summary>
    <Fact> Public Sub EquippingARowOfEachTabSetsItsSlotLabelsAndTotals()
        EquipAll(0)

        ' Six slots expect INF part names, but the weapon and misc2 slots expect HUM names for the
        ' first unit.
        Assert.Equal("Engine INF 1", Form.LabelEngineName.Text)
        Assert.Equal("Power INF 1", Form.LabelPowerName.Text)
        Assert.Equal("Computer INF 1", Form.LabelCompName.Text)
        Assert.Equal("Weapon HUM 1", Form.LabelWeaponName.Text)
        Assert.Equal("Armor INF 1", Form.LabelArmorName.Text)
        Assert.Equal("Sensor INF 1", Form.LabelSensorName.Text)
        Assert.Equal("Misc1 INF 1", Form.LabelMisc1Name.Text)
        Assert.Equal("Misc2 HUM 1", Form.LabelMisc2Name.Text)
        Assert.Equal("100", Form.LabelMaxEn.Text)
        Assert.Equal("5", Form.LabelEnRegen.Text)
        Assert.Equal("10", Form.LabelMaxComp.Text)
        Assert.Equal("50", Form.LabelFp.Text)
        Assert.Equal("33.33", Form.LabelFps.Text)
        Assert.Equal("1.5", Form.LabelCd.Text)
        Assert.Equal("20", Form.LabelRange.Text)
        Assert.Equal("20", Form.LabelArmor.Text)
        ' 118 at the start plus engine 20 and armor 30.
        Assert.Equal("168", Form.LabelHealth.Text)
        Assert.Equal("20", Form.LabelView.Text)
        ' EN use leaves power and misc out; weight, space and complexity sum all eight slots.
        Assert.Equal("12", Form.LabelEnUse.Text)
        Assert.Equal("59", Form.LabelWeight.Text)
        Assert.Equal("29", Form.LabelSpace.Text)
        Assert.Equal("8", Form.LabelComp.Text)
    End Sub

    <Fact> Public Sub ARemoveButtonEmptiesItsSlotAndTakesThePartOutOfTheTotals()
        EquipAll(0)
        Form.ButtonUnEquipEngine.PerformClick()
        Assert.Equal("Empty", Form.LabelEngineName.Text)
        ' Removing only the engine shows its share of each total: health falls 168 to 148 (engine
        ' 20), weight 59 to 49 (10) and EN use 12 to 9 (3).
        Assert.Equal("148", Form.LabelHealth.Text)
        Assert.Equal("49", Form.LabelWeight.Text)
        Assert.Equal("9", Form.LabelEnUse.Text)

        ' The seven other remove buttons are clicked in slot order, which leaves every slot empty.
        For Each Button As Button In New Button() {Form.ButtonUnEquipPower, Form.ButtonUnEquipComp, Form.ButtonUnEquipWeapon, Form.ButtonUnEquipArmor, Form.ButtonUnEquipSensor, Form.ButtonUnEquipMisc1, Form.ButtonUnEquipMisc2}
            Button.PerformClick()
        Next
        For Each Label As Label In New Label() {Form.LabelPowerName, Form.LabelCompName, Form.LabelWeaponName, Form.LabelArmorName, Form.LabelSensorName, Form.LabelMisc1Name, Form.LabelMisc2Name}
            Assert.Equal("Empty", Label.Text)
        Next
        ' With no parts equipped, armor and view fall from 20 to 10, so the armor and sensor parts
        ' each added 10. The max EN, max complexity and FP labels become empty strings, not "0".
        Assert.Equal(New String() {"118", "10", "10", "0", "0", "0", "0", "", "", ""}, New String() {Form.LabelHealth.Text, Form.LabelArmor.Text, Form.LabelView.Text, Form.LabelEnUse.Text, Form.LabelWeight.Text, Form.LabelSpace.Text, Form.LabelComp.Text, Form.LabelMaxEn.Text, Form.LabelMaxComp.Text, Form.LabelFp.Text})
    End Sub

    <Fact> Public Sub ATotalEqualToItsLimitIsNotRedAndOneOverItIs()
        ' The second rows weigh 118 in all; Mech Apt 57 gives 80 + 80 * 57 / 120 = 118.
        EquipAll(1)
        ' Mech Apt 57 makes the limit exactly 118, equal to the weight, so the total keeps its
        ' normal color because only a weight above the limit turns red.
        Form.DataMech.Value = 57
        Assert.Equal("118", Form.LabelWeight.Text)
        Assert.Equal("118", Form.LabelMaxWeight.Text)
        Assert.Equal(SystemColors.ControlText, Form.LabelWeight.ForeColor)
        ' Mech Apt 56 gives 80 + 80 * 56 / 120 = about 117.3, below the weight of 118, so the
        ' total turns red.
        Form.DataMech.Value = 56
        Assert.Equal(Color.Red, Form.LabelWeight.ForeColor)
    End Sub

    <Fact> Public Sub WithNoComputerAnyComplexityIsRed()
        ' Only an engine is equipped, so the complexity it adds has no computer limit to fit
        ' under.
        DoubleClickRow(Form.DataGridEngine, 0)
        Assert.Equal(Color.Red, Form.LabelComp.ForeColor)
        ' The first computer row sets max complexity to 10, and the engine's complexity fits
        ' within it.
        DoubleClickRow(Form.DataGridComp, 0)
        Assert.Equal(SystemColors.ControlText, Form.LabelComp.ForeColor)
    End Sub

    <Fact> Public Sub APartAboveTheTechLevelIsRedAndOneEqualToItIsNot()
        ' Tech 30; Level 28 gives 28 + Int(5 / 3) + Int(5 / 10) = 29.
        DoubleClickRow(Form.DataGridSensor, 1)
        ' Level 28 gives a tech level of 29, one below the part's 30.
        Form.DataLevel.Value = 28
        Assert.Equal(Color.Red, Form.LabelSensorName.ForeColor)
        ' Level 29 gives 29 + 1 + 0 = 30, equal to the part's tech, so the name is not red.
        Form.DataLevel.Value = 29
        Assert.Equal(SystemColors.ControlText, Form.LabelSensorName.ForeColor)
    End Sub

    <Fact> Public Sub AfterAUnitChangeTheSecondRowIsStillEquipped()
        ' The unit change refills the Misc1 table while its grid has been shown.
        DoubleClickRow(Form.DataGridMisc1, 1)
        Form.DataUnit.SelectedIndex = 1
        ' The second row is double-clicked again after the refill, and the label shows the second
        ' row of the new unit's table.
        DoubleClickRow(Form.DataGridMisc1, 1)
        Assert.Equal("Misc1 INF 2", Form.LabelMisc1Name.Text)
    End Sub

    <Fact> Public Sub AUnitWithoutSuchAPartShowsNoList()
        ' The seventh INF unit has no misc1, and SPE units have no weapon.
        Form.DataUnit.SelectedIndex = 6
        Assert.Null(Form.DataGridMisc1.DataSource)
        Assert.NotNull(Form.DataGridMisc2.DataSource)
        ' Class index 3 selects the SPE units.
        Form.DataClass.SelectedIndex = 3
        Assert.Null(Form.DataGridWeapon.DataSource)
    End Sub
End Class
