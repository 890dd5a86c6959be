Imports System.IO

''' <summary>
''' File > save, open and exit. The dialogs are skipped: their FileOk is raised with the file
''' name set, as the dialog raises it when the user confirms a file.
''' </summary>
Public Class ProfileTests
    Inherits Start

    ''' <summary>
    ''' Path.GetTempFileName creates an empty file and returns its path, so each test instance
    ''' writes and reads its own profile file.
    ''' </summary>
    Private ReadOnly Profile As String = Path.GetTempFileName()

    <Fact> Public Sub SaveWritesTheSixteenFieldProfileLine()
        Form.DataLevel.Value = 12
        Form.DataRank.SelectedIndex = 2
        DoubleClickRow(Form.DataGridEngine, 1)
        DoubleClickRow(Form.DataGridWeapon, 0)

        Form.SaveFileDialog.FileName = Profile
        ' Invoking the protected OnFileOk runs the form's save handler as a confirmed dialog
        ' would.
        Raise(Form.SaveFileDialog, "OnFileOk", New System.ComponentModel.CancelEventArgs())

        ' The line has no trailing newline. Its first five fields are Tac, Edu, Mech, Honor and
        ' Level, then the class, unit and rank indexes, then the eight part names in slot order.
        ' An unequipped slot is written as "Empty".
        Assert.Equal("5,5,5,0,12,0,0,2,Engine INF 2,Empty,Empty,Weapon HUM 1,Empty,Empty,Empty,Empty", File.ReadAllText(Profile))
    End Sub

    <Fact> Public Sub OpenRestoresCharacterUnitAndPartsWithTheirStats()
        ' This line sets class 1, unit 2 and rank 1, equips six parts, and leaves the computer and
        ' misc2 slots empty.
        File.WriteAllText(Profile, "10,8,30,25000,12,1,2,1,Engine MOB 1,Power MOB 1,Empty,Weapon LCT 1,Armor MOB 1,Sensor MOB 1,Misc1 MOB 1,Empty")
        Form.OpenFileDialog.FileName = Profile
        Raise(Form.OpenFileDialog, "OnFileOk", New System.ComponentModel.CancelEventArgs())

        ' The values are compared as Decimal because NumericUpDown.Value is a Decimal.
        Assert.Equal(New Decimal() {10, 8, 30, 25000, 12}, New Decimal() {Form.DataTac.Value, Form.DataEdu.Value, Form.DataMech.Value, Form.DataHonor.Value, Form.DataLevel.Value})
        Assert.Equal("ライトキャノンタンクII", Form.LabelClass.Text)
        Assert.Equal("Engine MOB 1", Form.LabelEngineName.Text)
        Assert.Equal("Misc1 MOB 1", Form.LabelMisc1Name.Text)
        Assert.Equal("Empty", Form.LabelCompName.Text)
        ' With no computer loaded, max complexity shows an empty string.
        Assert.Equal("", Form.LabelMaxComp.Text)
        Assert.Equal("Empty", Form.LabelMisc2Name.Text)
        ' Health 312 + (12 * 3 + 10 * 3 + engine 20 + armor 30) * 1.02.
        Assert.Equal("430", Form.LabelHealth.Text)
        Assert.Equal("42", Form.LabelArmor.Text)
        Assert.Equal("100", Form.LabelMaxEn.Text)
        Assert.Equal("1.5", Form.LabelCd.Text)
        Assert.Equal("22", Form.LabelView.Text)
        ' Engine, power, weapon, armor, sensor and misc1.
        Assert.Equal("53", Form.LabelWeight.Text)
        Assert.Equal("10", Form.LabelEnUse.Text)
    End Sub

    <Fact> Public Sub ExitClosesTheWindow()
        ' Clicking Shutdown must close the window, which the test checks through IsDisposed.
        Form.Shutdown.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub
End Class
