' Handles clearing the equipment slots of the TCLS form and its File menu: opening a profile,
' saving it, showing version information and closing the window. A profile is one comma-separated
' line with eight stat or selection values followed by eight part names, one per slot. The save
' handler writes this line in the same order the open handler reads it. On open, each part name is
' either the literal "Empty", which sends that slot to its UnEquip method, or a name looked up in
' that slot's CSV under rsc. The matching CSV row fills the slot's ENuse, Weight, Space, Comp and
' Tech fields plus some display labels, and EquipBasicDataUpdate is called after those fields
' change.
Imports Microsoft.VisualBasic.ControlChars
Imports System.Math
Imports System.Drawing
Imports System.Text
Imports System.IO

Partial Public Class TCLS
    Inherits System.Windows.Forms.Form

#Region "グローバル変数"

    'TCLS 基礎データ
#Region "基礎データ"
    ''' <summary>
    ''' Base armor is added to the armor part's value for LabelArmor, and base view is divided by 20
    ''' before the sensor and misc ranges are added for LabelView.
    ''' </summary>
    Private PublicBaseArmor As Integer
    Private PublicBaseView As Integer
    Private PublicBaseSpeed As Integer
#End Region

    '装備部品データ
#Region "エンジン"
    Private PublicEngineENuse As Integer
    Private PublicEngineWeight As Integer
    Private PublicEngineSpace As Integer
    Private PublicEngineComp As Integer
#End Region

#Region "パワーパック"
    Private PublicPowerWeight As Integer
    Private PublicPowerSpace As Integer
    Private PublicPowerComp As Integer
#End Region

#Region "コンピュータ"
    ''' <summary>
    ''' Holds the same computer CSV column 4 value that is shown in LabelMaxComp.
    ''' </summary>
    Private PublicCompMaxComp As Integer
    Private PublicCompENuse As Integer
    Private PublicCompWeight As Integer
    Private PublicCompSpace As Integer
    Private PublicCompComp As Integer
#End Region

#Region "武器"
    Private PublicWeaponENuse As Integer
    Private PublicWeaponWeight As Integer
    Private PublicWeaponSpace As Integer
    Private PublicWeaponComp As Integer
#End Region

#Region "装甲"
    Private PublicArmorArmor As Integer
    Private PublicArmorENuse As Integer
    Private PublicArmorWeight As Integer
    Private PublicArmorSpace As Integer
    Private PublicArmorComp As Integer
#End Region

#Region "センサー"
    ''' <summary>
    ''' Stored already divided by 20 (sensor CSV column 4 / 20), so it can be added to the view
    ''' label directly; for example, 300 in the CSV gives 15.
    ''' </summary>
    Private PublicSensorRange As Double
    Private PublicSensorENuse As Integer
    Private PublicSensorWeight As Integer
    Private PublicSensorSpace As Integer
    Private PublicSensorComp As Integer
#End Region

#Region "雑貨Ⅰ"
    Private PublicMisc1ENuse As Integer
    Private PublicMisc1Weight As Integer
    Private PublicMisc1Space As Integer
    Private PublicMisc1Comp As Integer
    ''' <summary>
    ''' Added to LabelView together with the sensor range whenever the view is recomputed in this
    ''' code.
    ''' </summary>
    Private PublicMiscRange As Double

#End Region

#Region "雑貨Ⅱ"
    Private PublicMisc2ENuse As Integer
    Private PublicMisc2Weight As Integer
    Private PublicMisc2Space As Integer
    Private PublicMisc2Comp As Integer
#End Region

    '必要技術レベルデータ
    Private PublicEngineTech As Integer
    ''' <summary>
    ''' The tech fields hold each slot's required tech level from column 3 of its CSV. Load sets one
    ''' just before calling CheckTech, and unequipping sets it back to 0.
    ''' </summary>
    Private PublicPowerTech As Integer
    Private PublicCompTech As Integer
    Private PublicWeaponTech As Integer
    Private PublicArmorTech As Integer
    Private PublicSensorTech As Integer
    Private PublicMisc1Tech As Integer
    Private PublicMisc2Tech As Integer

#Region "部品データベースリンク用"

#End Region
#End Region

    ''' <summary>
    ''' Zeroing the range before recomputing LabelView leaves the view as base view / 20 plus misc
    ''' range; for example, a base of 200 with a misc range of 0 shows 10. The cost fields are
    ''' zeroed before EquipBasicDataUpdate runs, the tech requirement is cleared after it, and
    ''' CheckTech is not called. The "Empty" label text is what saving writes and loading
    ''' recognises.
    ''' </summary>
    Public Function UnEquipSensor()
        LabelSensorName.Text = “Empty”
        PublicSensorRange = 0
        LabelView.Text = PublicBaseView / 20 + PublicSensorRange + PublicMiscRange
        PublicSensorENuse = 0
        PublicSensorWeight = 0
        PublicSensorSpace = 0
        PublicSensorComp = 0
        EquipBasicDataUpdate()
        PublicSensorTech = 0
        LabelSensorName.ForeColor = SystemColors.ControlText
    End Function

    ''' <summary>
    ''' Each slot's unequip button only forwards to that slot's UnEquip method, so the button and
    ''' profile loading take the same path.
    ''' </summary>
    Private Sub ButtonUnEquipMisc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnEquipMisc1.Click
        UnEquipMisc1()
    End Sub

    ''' <summary>
    ''' Same pattern as the sensor slot, without a range value: label set to "Empty", costs zeroed,
    ''' EquipBasicDataUpdate called, and then the tech requirement cleared.
    ''' </summary>
    Public Function UnEquipMisc1()
        LabelMisc1Name.Text = “Empty”
        PublicMisc1ENuse = 0
        PublicMisc1Weight = 0
        PublicMisc1Space = 0
        PublicMisc1Comp = 0
        EquipBasicDataUpdate()
        PublicMisc1Tech = 0
        LabelMisc1Name.ForeColor = SystemColors.ControlText
    End Function

    Private Sub ButtonUnEquipMisc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnEquipMisc2.Click
        UnEquipMisc2()
    End Sub

    ''' <summary>
    ''' Mirrors UnEquipMisc1 for the second misc slot and its own fields.
    ''' </summary>
    Public Function UnEquipMisc2()
        LabelMisc2Name.Text = “Empty”
        PublicMisc2ENuse = 0
        PublicMisc2Weight = 0
        PublicMisc2Space = 0
        PublicMisc2Comp = 0
        EquipBasicDataUpdate()
        PublicMisc2Tech = 0
        LabelMisc2Name.ForeColor = SystemColors.ControlText
    End Function

    ''' <summary>
    ''' Clears the slots in a fixed order. Each slot method calls EquipBasicDataUpdate itself, so it
    ''' runs once for every slot instead of once at the end.
    ''' </summary>
    Public Function UnEquipAll()
        UnEquipEngine()
        UnEquipPower()
        UnEquipComp()
        UnEquipWeapon()
        UnEquipArmor()
        UnEquipSensor()
        UnEquipMisc1()
        UnEquipMisc2()
    End Function


#Region "メニューバー"
    ''' <summary>
    ''' Only shows the dialog; the loading work happens in the FileOk handler, which runs when a
    ''' file is confirmed.
    ''' </summary>
    Private Sub MenuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenProfile.Click
        Call OpenFileDialog.ShowDialog()
    End Sub

    Private Sub OpenFileDialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
        Dim StreamR As Stream
        StreamR = OpenFileDialog.OpenFile()
        If StreamR IsNot Nothing Then
            Dim sr As New StreamReader(StreamR)
            Dim ProfileData As String
            ' Only the first line is read, and it must have at least 16 comma-separated fields.
            ProfileData = sr.ReadLine()
            Dim PDarray() As String
            Try
                ' Fields 0–7 are converted implicitly from strings into the stat controls. A
                ' non-numeric value or an invalid list index throws here, and in that case none of
                ' the part lookups run.
                PDarray = ProfileData.Split(",")
                DataTac.Value = PDarray(0)
                DataEdu.Value = PDarray(1)
                DataMech.Value = PDarray(2)
                DataHonor.Value = PDarray(3)
                DataLevel.Value = PDarray(4)
                DataClass.SelectedIndex = PDarray(5)
                DataUnit.SelectedIndex = PDarray(6)
                DataRank.SelectedIndex = PDarray(7)
                ' Part names are shown as stored before any lookup. A name missing from its CSV
                ' stays on the label, while that slot's fields keep the values they had before.
                LabelEngineName.Text = PDarray(8)
                LabelPowerName.Text = PDarray(9)
                LabelCompName.Text = PDarray(10)
                LabelWeaponName.Text = PDarray(11)
                LabelArmorName.Text = PDarray(12)
                LabelSensorName.Text = PDarray(13)
                LabelMisc1Name.Text = PDarray(14)
                LabelMisc2Name.Text = PDarray(15)
            Finally
                ' Every field is already in PDarray, so the profile file can be closed before the
                ' part lookups. Closing it here also releases it when a field above throws.
                sr.Close()
                StreamR.Close()
            End Try

            ' Compared with the literal "Empty" that the UnEquip methods write to the labels, so a
            ' saved empty slot loads as unequipped.
            If PDarray(8) = “Empty” Then
                UnEquipEngine()
            Else
                ' Code page 932 (Shift_JIS) is used to read the table. The relative rsc path is
                ' resolved against the current working directory.
                dbEngine = New StreamReader(“rsc\engine.csv”, _
                    System.Text.Encoding.GetEncoding(932))
                ' Every row is scanned with no early exit, and column 1 is matched against the
                ' name. If two rows share a name, the later row's values are the ones left in the
                ' fields.
                While (dbEngine.Peek() <> -1)
                    Dim strBufferEngine As String = _
                        dbEngine.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferEngine.Split(",")
                    If StrAry(1) = PDarray(8) Then
                        PublicEngineTech = StrAry(3)
                        CheckTech()
                        Dim EngineHonor As Integer
                        PublicEngineHealth = StrAry(4)
                        ' Honor counts in whole steps of 10000; for example, DataHonor 25000 gives
                        ' 2, which makes the multiplier below 1.02.
                        EngineHonor = Int(DataHonor.Value / 10000)
                        ' Health = Int(base + (level×3 + tac×3 + engine health + armor health) ×
                        ' multiplier). For example, level 10, tac 5, engine 100, armor 50 and a
                        ' 1.02 multiplier give 195 × 1.02 = 198.9; with a base of 100 the label
                        ' shows Int(298.9) = 298.
                        LabelHealth.Text = Int(PublicBaseHealth + _
                            (DataLevel.Value * 3 + DataTac.Value * 3 + _
                             PublicEngineHealth + PublicArmorHealth) * _
                            (1 + EngineHonor / 100))
                        PublicEngineENuse = StrAry(6)
                        PublicEngineWeight = StrAry(7)
                        PublicEngineSpace = StrAry(8)
                        PublicEngineComp = StrAry(9)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbEngine.Close()
            End If

            If PDarray(9) = “Empty” Then
                UnEquipPower()
            Else
                dbPower = New StreamReader(“rsc\power.csv”, _
                    System.Text.Encoding.GetEncoding(932))
                While (dbPower.Peek() <> -1)
                    Dim strBufferPower As String = _
                        dbPower.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferPower.Split(",")
                    If StrAry(1) = PDarray(9) Then
                        PublicPowerTech = StrAry(3)
                        CheckTech()
                        ' Power rows supply max EN and regen (columns 4 and 5) straight to labels.
                        ' No EN-use column is read for this slot.
                        LabelMaxEn.Text = StrAry(4)
                        LabelEnRegen.Text = StrAry(5)
                        PublicPowerWeight = StrAry(7)
                        PublicPowerSpace = StrAry(8)
                        PublicPowerComp = StrAry(9)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbPower.Close()
            End If

            If PDarray(10) = “Empty” Then
                UnEquipComp()
            Else
                dbComp = New StreamReader(“rsc\computer.csv”, _
                System.Text.Encoding.GetEncoding(932))
                While (dbComp.Peek() <> -1)
                    Dim strBufferComp As String = _
                        dbComp.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferComp.Split(",")
                    If StrAry(1) = PDarray(10) Then
                        PublicCompTech = StrAry(3)
                        CheckTech()
                        LabelMaxComp.Text = StrAry(4)
                        ' The label and the field get the same column 4 value; the field keeps it
                        ' as an Integer for use in calculations.
                        PublicCompMaxComp = StrAry(4)
                        PublicCompENuse = StrAry(6)
                        PublicCompWeight = StrAry(7)
                        PublicCompSpace = StrAry(8)
                        PublicCompComp = StrAry(9)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbComp.Close()
            End If

            If PDarray(11) = “Empty” Then
                UnEquipWeapon()
            Else
                dbWeapon = New StreamReader(“rsc\weapon.csv”, _
                    System.Text.Encoding.GetEncoding(932))
                While (dbWeapon.Peek() <> -1)
                    Dim strBufferWeapon As String = _
                        dbWeapon.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferWeapon.Split(",")
                    If StrAry(1) = PDarray(11) Then
                        PublicWeaponTech = StrAry(3)
                        CheckTech()
                        LabelFp.Text = StrAry(4)
                        ' Cooldown is stored in hundredths. Fps is fp / cooldown truncated to two
                        ' decimals; for example, fp 50 and cooldown 300 give 3 on the cooldown
                        ' label and Int(1666.67) / 100 = 16.66.
                        LabelCd.Text = StrAry(5) / 100
                        LabelFps.Text = Int(StrAry(4) / StrAry(5) * 10000) / 100
                        ' Range uses the same divide-by-20 scale as the view; for example, 400
                        ' becomes 20.
                        LabelRange.Text = StrAry(6) / 20
                        ' Weapon rows carry extra columns, so their cost fields sit at columns
                        ' 9–12 instead of 6–9.
                        PublicWeaponENuse = StrAry(9)
                        PublicWeaponWeight = StrAry(10)
                        PublicWeaponSpace = StrAry(11)
                        PublicWeaponComp = StrAry(12)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbWeapon.Close()
            End If

            If PDarray(12) = “Empty” Then
                UnEquipArmor()
            Else
                dbArmor = New StreamReader(“rsc\armor.csv”, _
                    System.Text.Encoding.GetEncoding(932))
                While (dbArmor.Peek() <> -1)
                    Dim strBufferArmor As String = _
                        dbArmor.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferArmor.Split(",")
                    If StrAry(1) = PDarray(12) Then
                        PublicArmorTech = StrAry(3)
                        CheckTech()
                        ' Armor health feeds the same formula used for the engine. Armor loads
                        ' after the engine, so the health shown at the end includes both parts.
                        PublicArmorHealth = StrAry(4)
                        PublicArmorArmor = StrAry(5)
                        LabelArmor.Text = PublicBaseArmor + PublicArmorArmor
                        Dim ArmorHonor As Integer
                        ArmorHonor = Int(DataHonor.Value / 10000)
                        LabelHealth.Text = Int(PublicBaseHealth + _
                            (DataLevel.Value * 3 + DataTac.Value * 3 + _
                             PublicEngineHealth + PublicArmorHealth) * _
                            (1 + ArmorHonor / 100))
                        ' Armor cost columns are shifted by one, to 7–10, because column 5 holds
                        ' the armor value.
                        PublicArmorENuse = StrAry(7)
                        PublicArmorWeight = StrAry(8)
                        PublicArmorSpace = StrAry(9)
                        PublicArmorComp = StrAry(10)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbArmor.Close()
            End If

            If PDarray(13) = “Empty” Then
                UnEquipSensor()
            Else
                dbSensor = New StreamReader(“rsc\sensor.csv”, _
                    System.Text.Encoding.GetEncoding(932))
                While (dbSensor.Peek() <> -1)
                    Dim strBufferSensor As String = _
                        dbSensor.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferSensor.Split(",")
                    If StrAry(1) = PDarray(13) Then
                        PublicSensorTech = StrAry(3)
                        CheckTech()
                        ' The view formula here matches UnEquipSensor, so equipping and clearing
                        ' give consistent scales.
                        PublicSensorRange = StrAry(4) / 20
                        LabelView.Text = PublicBaseView / 20 + PublicSensorRange + PublicMiscRange
                        PublicSensorENuse = StrAry(6)
                        PublicSensorWeight = StrAry(7)
                        PublicSensorSpace = StrAry(8)
                        PublicSensorComp = StrAry(9)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbSensor.Close()
            End If

            If PDarray(14) = “Empty” Then
                UnEquipMisc1()
            Else
                dbMisc1 = New StreamReader(“rsc\misc1.csv”, _
                    System.Text.Encoding.GetEncoding(932))
                While (dbMisc1.Peek() <> -1)
                    Dim strBufferMisc1 As String = _
                        dbMisc1.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferMisc1.Split(",")
                    If StrAry(1) = PDarray(14) Then
                        PublicMisc1Tech = StrAry(3)
                        CheckTech()
                        ' Misc rows set only tech and cost fields here; PublicMiscRange is not
                        ' changed by loading.
                        PublicMisc1ENuse = StrAry(6)
                        PublicMisc1Weight = StrAry(7)
                        PublicMisc1Space = StrAry(8)
                        PublicMisc1Comp = StrAry(9)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbMisc1.Close()
            End If

            If PDarray(15) = “Empty” Then
                UnEquipMisc2()
            Else
                dbMisc2 = New StreamReader(“rsc\misc2.csv”, _
                    System.Text.Encoding.GetEncoding(932))
                While (dbMisc2.Peek() <> -1)
                    Dim strBufferMisc2 As String = _
                        dbMisc2.ReadLine()
                    Dim StrAry() As String
                    StrAry = strBufferMisc2.Split(",")
                    If StrAry(1) = PDarray(15) Then
                        PublicMisc2Tech = StrAry(3)
                        CheckTech()
                        PublicMisc2ENuse = StrAry(6)
                        PublicMisc2Weight = StrAry(7)
                        PublicMisc2Space = StrAry(8)
                        PublicMisc2Comp = StrAry(9)
                        EquipBasicDataUpdate()
                    End If
                End While
                dbMisc2.Close()
            End If

        End If

    End Sub

    Private Sub MenuFileSaveNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveNew.Click
        ' Only shows the dialog; the writing happens in the FileOk handler.
        Call SaveFileDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the 16 fields in exactly the order the open handler indexes them. Part names must not
    ''' contain commas, or the reader's Split would shift every later field.
    ''' </summary>
    Private Sub SaveFileDialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog.FileOk
        Dim SD As String
        SD = DataTac.Value & “,” & DataEdu.Value & “,” & _
             DataMech.Value & “,” & DataHonor.Value & “,” & _
             DataLevel.Value & “,” & DataClass.SelectedIndex & “,” & _
             DataUnit.SelectedIndex & “,” & DataRank.SelectedIndex & “,” & _
             LabelEngineName.Text & “,” & LabelPowerName.Text & “,” & _
             LabelCompName.Text & “,” & LabelWeaponName.Text & “,” & _
             LabelArmorName.Text & “,” & LabelSensorName.Text & “,” & _
             LabelMisc1Name.Text & “,” & LabelMisc2Name.Text

        Dim StreamW As Stream
        StreamW = SaveFileDialog.OpenFile()
        If StreamW IsNot Nothing Then
            Dim sw As New StreamWriter(StreamW)
            ' Written without a trailing newline; ReadLine on load still returns the whole line.
            sw.Write(SD)
            sw.Close()
            StreamW.Close()
        End If
    End Sub

    ''' <summary>
    ''' Shows a fixed message box with the program name and version text.
    ''' </summary>
    Private Sub Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Version.Click
        Call MessageBox.Show(“TacticalCommanders LaboratorySimulator” & _
             “ Ver1.13b Production by LORVAFEN Reincarnates”, “バージョン情報”)
    End Sub

    ''' <summary>
    ''' Closing the main form this way goes through the normal form close.
    ''' </summary>
    Private Sub Shutdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shutdown.Click
        Me.Close()
    End Sub
#End Region


End Class
