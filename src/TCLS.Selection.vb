' Drives a unit-loadout editor: picking a class fills the unit list and the class-wide part grids,
' picking a unit loads its weapon and misc item grids and rebuilds the rank list, and picking a
' rank looks up the unit's base stats and passes them on. The selection handlers cascade, because
' each one ends by resetting the next combo box's index, so the order is class, then unit, then
' rank, then unequip. Each part grid is filled by a loader that rereads a code page 932
' (Shift_JIS) CSV file from the rsc folder. The loader keeps the rows whose third column matches a
' class tag and rebinds the grid to the matching DatasetEquip table. The mechanic, education,
' tactics, honor and level controls recompute the capacity, tech and health labels from the shared
' fields.
Imports System.IO
Imports System.Text

Partial Public Class TCLS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Base carry weight and space before the mechanic bonus; DataMech_ValueChanged scales these
    ''' two into PublicMaxWeight and PublicMaxSpace.
    ''' </summary>
    Dim PublicBaseWeight As Integer
    Dim PublicBaseSpace As Integer
    ''' <summary>
    ''' Base health is added outside the honor multiplier in the health formula used by the tactics,
    ''' honor and level handlers.
    ''' </summary>
    Dim PublicBaseHealth As Integer
    ''' <summary>
    ''' Mechanic-scaled capacity limits, recomputed on each mechanic change and shown in
    ''' LabelMaxWeight and LabelMaxSpace.
    ''' </summary>
    Dim PublicMaxWeight As Integer
    Dim PublicMaxSpace As Integer
    ''' <summary>
    ''' Engine and armor health sit inside the bracket that the honor percentage multiplies, unlike
    ''' PublicBaseHealth.
    ''' </summary>
    Dim PublicEngineHealth As Integer
    Dim PublicArmorHealth As Integer

    ''' <summary>
    ''' Each part category has its own grid, and each loader below unbinds, refills and rebinds its
    ''' grid against the same-named table in DatasetEquip.
    ''' </summary>
    Friend WithEvents DataGridEngine As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridArmor As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridSensor As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridMisc1 As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridMisc2 As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Holds the in-memory tables (Engine, Power, Comp, Weapon, Armor, Sensor, Misc1, Misc2,
    ''' UnitBaseData) that the loaders fill and the grids display.
    ''' </summary>
    Friend WithEvents DatasetEquip As TCLabSim.DatasetEquip
    Friend WithEvents DataGridPower As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridWeapon As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridComp As System.Windows.Forms.DataGrid

    '#### init set

    Private Sub TCLS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The class is set first because its handler rebuilds the unit list that the next two
        ' lines index into; each assignment raises its SelectedIndexChanged handler when the index
        ' actually changes.
        DataClass.SelectedIndex = 0
        DataUnit.SelectedIndex = 0
        DataRank.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Indexes 0 to 2 map to INF, MOB and AVI, and any other index maps to SPE. The rank switch in
    ''' DataUnit_SelectedIndexChanged matches by item text instead, so the class items must keep
    ''' that order for both switches to agree.
    ''' </summary>
    Private Sub DataClass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataClass.SelectedIndexChanged
        'when class chenged, add relative unit and ranks
        Select Case DataClass.SelectedIndex
            Case 0
                ' Class-wide part grids are loaded here only for INF and MOB; AVI and SPE units
                ' choose their part set per unit in DataUnit_SelectedIndexChanged.
                Call DataUnitAddInf()
                Call DataGridPartsSelect("INF")
            Case 1
                Call DataUnitAddMob()
                Call DataGridPartsSelect("MOB")
            Case 2
                Call DataUnitAddAvi()
            Case Else
                Call DataUnitAddSpe()
                ' SPE units carry no weapons, so the weapon grid is cleared once here, and none of
                ' the SPE unit branches reload it.
                Call dbWeaponLoad("brank")
        End Select
        ' Resetting to the first unit triggers DataUnit_SelectedIndexChanged, which then loads
        ' that unit's weapons and misc items on top of the grids just filled.
        DataUnit.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Each branch picks the CSV tags for one unit: a weapon tag, a misc1 tag that is mostly the
    ''' class tag, and a misc2 tag that is mostly unit-specific. Tags can be shared, so INF units 3
    ''' and 4 both load TWV weapons but different misc2 sets; the tag 'brank' leaves that grid
    ''' empty.
    ''' </summary>
    Private Sub DataUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataUnit.SelectedIndexChanged
        'when unit changed, change number of slot and datagrid listed weapon and misc item
        If DataClass.SelectedIndex = 0 Then     'INF
            If DataUnit.SelectedIndex = 0 Then
                Call dbWeaponLoad("HUM")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("HUM")
            ElseIf DataUnit.SelectedIndex = 1 Then
                Call dbWeaponLoad("RGN")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("RGN")
            ElseIf DataUnit.SelectedIndex = 2 Then
                Call dbWeaponLoad("BZN")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("BZN")
            ElseIf DataUnit.SelectedIndex = 3 Then
                Call dbWeaponLoad("TWV")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("TWV")
            ElseIf DataUnit.SelectedIndex = 4 Then
                Call dbWeaponLoad("TWV")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("EXN")
            ElseIf DataUnit.SelectedIndex = 5 Then
                Call dbWeaponLoad("TRN")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("TRN")
            ElseIf DataUnit.SelectedIndex = 6 Then  'as Engineer
                ' Unlike the other INF units, this unit gets no class-wide misc1 items.
                Call dbWeaponLoad("GNT")

                Call dbMisc1Load("brank")           'as Engi
                Call dbMisc2Load("GNT")
            ElseIf DataUnit.SelectedIndex = 7 Then  'as Veteran
                Call dbWeaponLoad("BLA")

                Call dbMisc1Load("INF")
                Call dbMisc2Load("brank")           'as Veteran
            ElseIf DataUnit.SelectedIndex = 8 Then  'as Berserker
                ' All three item grids use this unit's own tag instead of the INF misc1 set shared
                ' by its neighbours.
                Call dbWeaponLoad("BRA")            'as Berserker
                Call dbMisc1Load("BRA")             'as Berserker
                Call dbMisc2Load("BRA")             'as Berserker
            ElseIf DataUnit.SelectedIndex = 9 Then
                Call dbWeaponLoad("RGN")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("PNT")
            ElseIf DataUnit.SelectedIndex = 10 Then
                Call dbWeaponLoad("SNP")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("SNP")
            ElseIf DataUnit.SelectedIndex = 11 Then
                Call dbWeaponLoad("GTA")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("GTA")
            ElseIf DataUnit.SelectedIndex = 12 Then
                Call dbWeaponLoad("DUK")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("SRK")
            ElseIf DataUnit.SelectedIndex = 13 Then
                Call dbWeaponLoad("GTA")
                Call dbMisc1Load("INF")
                Call dbMisc2Load("GLN")
            End If
        ElseIf DataClass.SelectedIndex = 1 Then 'MOB
            ' MOB units keep the class-wide parts loaded by the class handler and only swap
            ' weapons and misc items; units 5 to 7 get no misc items at all.
            If DataUnit.SelectedIndex = 0 Then
                Call dbWeaponLoad("LCT")
                Call dbMisc1Load("MOB")
                Call dbMisc2Load("LTB")
            ElseIf DataUnit.SelectedIndex = 1 Then
                Call dbWeaponLoad("LCT")
                Call dbMisc1Load("MOB")
                Call dbMisc2Load("HVR")
            ElseIf DataUnit.SelectedIndex = 2 Then
                Call dbWeaponLoad("LCT")
                Call dbMisc1Load("MOB")
                Call dbMisc2Load("LCT")
            ElseIf DataUnit.SelectedIndex = 3 Then
                Call dbWeaponLoad("MDT")
                Call dbMisc1Load("MOB")
                Call dbMisc2Load("MDT")
            ElseIf DataUnit.SelectedIndex = 4 Then
                Call dbWeaponLoad("HVT")
                Call dbMisc1Load("MOB")
                Call dbMisc2Load("brank")
            ElseIf DataUnit.SelectedIndex = 5 Then
                Call dbWeaponLoad("ART")
                Call dbMisc1Load("brank")
                Call dbMisc2Load("brank")
            ElseIf DataUnit.SelectedIndex = 6 Then
                Call dbWeaponLoad("TAL")
                Call dbMisc1Load("brank")
                Call dbMisc2Load("brank")
            ElseIf DataUnit.SelectedIndex = 7 Then
                Call dbWeaponLoad("BAL")
                Call dbMisc1Load("brank")
                Call dbMisc2Load("brank")
            ElseIf DataUnit.SelectedIndex = 8 Then
                Call dbWeaponLoad("DUK")
                Call dbMisc1Load("MOB")
                Call dbMisc2Load("DUK")
            ElseIf DataUnit.SelectedIndex = 9 Then
                Call dbWeaponLoad("SPD")
                Call dbMisc1Load("MOB")
                Call dbMisc2Load("brank")
            End If
        ElseIf DataClass.SelectedIndex = 2 Then 'AVI
            ' AVI parts are loaded per unit because the class handler loads none for AVI. Unit 9
            ' is the exception and takes its parts, weapons and misc items from the ZST tag.
            If DataUnit.SelectedIndex = 0 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("JNK")
                Call dbMisc1Load("AVI")
                Call dbMisc2Load("JNK")
            ElseIf DataUnit.SelectedIndex = 1 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("ELM")
                Call dbMisc1Load("AVI")
                Call dbMisc2Load("ELM")
            ElseIf DataUnit.SelectedIndex = 2 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("TVT")
                Call dbMisc1Load("brank")           'as Transport
                Call dbMisc2Load("brank")           'as Transport
            ElseIf DataUnit.SelectedIndex = 3 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("EXO")
                Call dbMisc1Load("AVI")
                Call dbMisc2Load("EXO")
            ElseIf DataUnit.SelectedIndex = 4 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("FRE")
                Call dbMisc1Load("brank")           'as Fresh
                Call dbMisc2Load("brank")           'as Fresh
            ElseIf DataUnit.SelectedIndex = 5 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("AEF")            'as AEF
                Call dbMisc1Load("AEF")             'as AEF 
                Call dbMisc2Load("AEF")             'as AEF
            ElseIf DataUnit.SelectedIndex = 6 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("ORI")
                Call dbMisc1Load("AVI")
                Call dbMisc2Load("ORI")
            ElseIf DataUnit.SelectedIndex = 7 Then
                Call DataGridPartsSelect("AVI")
                Call dbWeaponLoad("EXE")
                Call dbMisc1Load("brank")           'as EXE
                Call dbMisc2Load("EXE")
            ElseIf DataUnit.SelectedIndex = 8 Then
                Call DataGridPartsSelect("AVI")
                ' This unit has no weapons, while its misc2 grid draws on the same ZST rows as
                ' unit 9.
                Call dbWeaponLoad("brank")          'as Suicide
                Call dbMisc1Load("brank")           'as Suicide
                Call dbMisc2Load("ZST")             'as Suicide
            ElseIf DataUnit.SelectedIndex = 9 Then
                Call DataGridPartsSelect("ZST")
                Call dbWeaponLoad("ZST")        'as Sentinel
                Call dbMisc1Load("ZST")         'as Sentinel
                Call dbMisc2Load("ZST")
            End If
        ElseIf DataClass.SelectedIndex = 3 Then 'SPE
            ' SPE branches borrow the part set of INF, AVI or MOB and load only misc items; the
            ' weapon grid stays empty from the class handler.
            If DataUnit.SelectedIndex = 0 Then
                Call DataGridPartsSelect("INF")
                Call dbMisc1Load("BOM")
                Call dbMisc2Load("BOM")
            ElseIf DataUnit.SelectedIndex = 1 Then
                Call DataGridPartsSelect("INF")
                Call dbMisc1Load("RGR")
                Call dbMisc2Load("RGR")
            ElseIf DataUnit.SelectedIndex = 2 Then
                Call DataGridPartsSelect("INF")
                Call dbMisc1Load("MDC")
                Call dbMisc2Load("MDC")
            ElseIf DataUnit.SelectedIndex = 3 Then
                Call DataGridPartsSelect("AVI")
                Call dbMisc1Load("RPR")
                Call dbMisc2Load("RPR")
            ElseIf DataUnit.SelectedIndex = 4 Then
                Call DataGridPartsSelect("MOB")
                Call dbMisc1Load("HGR")
                Call dbMisc2Load("brank")
            ElseIf DataUnit.SelectedIndex = 5 Then
                Call DataGridPartsSelect("INF")
                Call dbMisc1Load("RDR")
                Call dbMisc2Load("RDR")
            ElseIf DataUnit.SelectedIndex = 6 Then
                Call DataGridPartsSelect("AVI")
                ' This call runs after DataGridPartsSelect so the DET sensor rows replace the AVI
                ' sensor list just loaded; swapping the two calls would leave the AVI sensors
                ' shown.
                Call dbSensorLoad("DET")
                Call dbMisc1Load("brank")
                Call dbMisc2Load("DET")
            ElseIf DataUnit.SelectedIndex = 7 Then
                Call DataGridPartsSelect("MOB")
                Call dbMisc1Load("ECL")
                Call dbMisc2Load("brank")
            ElseIf DataUnit.SelectedIndex = 8 Then
                Call DataGridPartsSelect("AVI")
                Call dbMisc1Load("ROC")
                Call dbMisc2Load("ROC")
            End If
        End If

        ' The rank list depends on class and unit. The unit indexes listed in each case must match
        ' the order of the unit list built by the DataUnitAdd call for that class.
        Select Case CStr(DataClass.SelectedItem)
            Case "INF"
                Select Case DataUnit.SelectedIndex
                    ' For example, INF unit 3 gets DataRankAdd6, INF unit 0 gets DataRankAdd7, and
                    ' INF unit 5 falls through to DataRankAdd5.
                    Case 3, 6, 8, 9, 11
                        Call DataRankAdd6() 'add engineer and mechanic rank
                    Case 0
                        Call DataRankAdd7() 'add super rank
                    Case Else
                        Call DataRankAdd5()
                End Select
            Case "MOB"
                Select Case DataUnit.SelectedIndex
                    Case 0, 2, 5, 8
                        Call DataRankAdd6() 'add engineer and mechanic rank
                    Case Else
                        Call DataRankAdd5()
                End Select
            Case "AVI"
                Select Case DataUnit.SelectedIndex
                    Case 0, 3, 6, 8
                        Call DataRankAdd6() 'add engineer and mechanic rank
                    ' Unit 9 is the unit routed to ZST above, and it gets its own rank list.
                    Case 9
                        Call DataRankAdd1() 'add sentinel rank
                    Case Else
                        Call DataRankAdd5()
                End Select
            Case "SPE"
                Select Case DataUnit.SelectedIndex
                    Case 0, 2, 3, 5, 7, 8
                        Call DataRankAdd6() 'add engineer and mechanic rank
                    Case Else
                        Call DataRankAdd5()
                End Select
        End Select

        'Unit Select change, Select Unit rank as blank
        DataRank.SelectedIndex = 0
        ' The rank reset just above runs DataRank_SelectedIndexChanged and its base-stat load when
        ' the index changes, and that happens before UnEquipAll is called.
        Call UnEquipAll()
    End Sub

    ''' <summary>
    ''' The lookup key is the unit text followed by the rank text with no separator, and it has to
    ''' equal a Name value stored in UnitBaseData.
    ''' </summary>
    Private Sub DataRank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataRank.SelectedIndexChanged
        'if rank changed, Add change Unit name on Item use and update data
        If DataRank.SelectedIndex <> 0 Then
            ' Rank index 0 is the blank rank, so only the unit text is shown; any other rank is
            ' appended to the unit text directly.
            LabelClass.Text = DataUnit.SelectedItem & DataRank.SelectedItem
        Else
            LabelClass.Text = CStr(DataUnit.SelectedItem)
        End If

        ' Appends the rows read from dbUnitBaseData to the UnitBaseData table before the search
        ' below.
        Call dbUnitBaseDataLoad()                                   'load base unit param from dbUnitBaseData
        Dim UnitBaseDataArray(5) As Integer

        Dim i As Integer = 0
        ' The search is linear, starting at the first row. The loop has no bound of its own, so a
        ' matching row must exist, or Rows(i) throws once i passes the last row.
        Dim UnitBaseDataF As Data.DataRow = Me.DatasetEquip.UnitBaseData.Rows(i)

        Do While DataUnit.SelectedItem & DataRank.SelectedItem <> UnitBaseDataF("Name")
            i = i + 1
            UnitBaseDataF = Me.DatasetEquip.UnitBaseData.Rows(i)
        Loop

        ' The six stats are copied in a fixed order: Weight, Space, Health, Armor, View, Speed.
        ' UnitDataUpdate receives the array in that order, and each cell converts to Integer on
        ' assignment.
        UnitBaseDataArray(0) = UnitBaseDataF("Weight")  'UnitBaseDataのデータを一旦配列に格納
        UnitBaseDataArray(1) = UnitBaseDataF("Space")
        UnitBaseDataArray(2) = UnitBaseDataF("Health")
        UnitBaseDataArray(3) = UnitBaseDataF("Armor")
        UnitBaseDataArray(4) = UnitBaseDataF("View")
        UnitBaseDataArray(5) = UnitBaseDataF("Speed")

        Call UnitDataUpdate(UnitBaseDataArray)              'UnitDataUpdate()をコールして更新
    End Sub

    ''' <summary>
    ''' Capacity grows by Mech/120 of the base. For example, base weight 600 at mechanic 60 gives
    ''' Int(600 + 36000/120) = 900, and Int floors any fraction.
    ''' </summary>
    Private Sub DataMech_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataMech.ValueChanged
        'when mechanic level changed
        PublicMaxWeight = Int(PublicBaseWeight + ((PublicBaseWeight * DataMech.Value) / 120))
        LabelMaxWeight.Text = PublicMaxWeight
        PublicMaxSpace = Int(PublicBaseSpace + ((PublicBaseSpace * DataMech.Value) / 120))
        LabelMaxSpace.Text = PublicMaxSpace
        ' Called only after both new maxima and their labels are in place.
        Call EquipBasicDataUpdate()
        ' Tech is Level + Int(Edu/3) + Int(Mech/10). For example, level 10, education 7 and
        ' mechanic 25 give 10 + 2 + 2 = 14. The education and level handlers repeat this formula,
        ' each followed by CheckTech.
        LabelTech.Text = DataLevel.Value + Int(DataEdu.Value / 3) + Int(DataMech.Value / 10)
        Call CheckTech()
    End Sub

    ''' <summary>
    ''' Health is base + (Level*3 + Tac*3 + engine health + armor health) * (1 + honor percent/100).
    ''' For example, honor 25000, base 100, level 10, tactics 5, engine 20 and armor 0 give 100 +
    ''' 65*1.02 = 166.3, shown as 166.
    ''' </summary>
    Private Sub DataTac_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataTac.ValueChanged
        Dim Cha_HealthPar As Integer
        ' Each full 10000 honor adds one percent, so honor below 10000 gives no bonus and 25000
        ' gives Int(2.5) = 2.
        Cha_HealthPar = Int(DataHonor.Value / 10000)
        LabelHealth.Text = Int(PublicBaseHealth + ((DataLevel.Value * 3) + (DataTac.Value * 3) + PublicEngineHealth + PublicArmorHealth) * (1 + Cha_HealthPar / 100))
    End Sub

    ''' <summary>
    ''' Education affects only tech, and only in steps of three points.
    ''' </summary>
    Private Sub DataEdu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataEdu.ValueChanged
        LabelTech.Text = DataLevel.Value + Int(DataEdu.Value / 3) + Int(DataMech.Value / 10)
        Call CheckTech()
    End Sub

    ''' <summary>
    ''' Uses the same health formula as DataTac_ValueChanged, so any change to it must be made in
    ''' all three handlers that repeat it.
    ''' </summary>
    Private Sub DataHonor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataHonor.ValueChanged
        Dim Cha_HealthPar As Integer
        Cha_HealthPar = Int(DataHonor.Value / 10000)
        LabelHealth.Text = Int(PublicBaseHealth + ((DataLevel.Value * 3) + (DataTac.Value * 3) + PublicEngineHealth + PublicArmorHealth) * (1 + Cha_HealthPar / 100))
    End Sub

    ''' <summary>
    ''' Level feeds both health (3 per level) and tech (1 per level), so both labels are refreshed
    ''' here.
    ''' </summary>
    Private Sub DataLevel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataLevel.ValueChanged
        Dim Cha_HealthPar As Integer
        Cha_HealthPar = Int(DataHonor.Value / 10000)
        LabelHealth.Text = Int(PublicBaseHealth + ((DataLevel.Value * 3) + (DataTac.Value * 3) + PublicEngineHealth + PublicArmorHealth) * (1 + Cha_HealthPar / 100))
        LabelTech.Text = DataLevel.Value + Int(DataEdu.Value / 3) + Int(DataMech.Value / 10)
        Call CheckTech()
    End Sub

    ''' <summary>
    ''' Loads the five class-wide part grids for one class tag and leaves weapons and misc items to
    ''' the per-unit code. Each loader opens a new reader, so every call rereads its CSV file from
    ''' the start.
    ''' </summary>
    Public Function DataGridPartsSelect(ByVal SelectClass As String)
        'Equip rule:
        'and execute data loading of database -INF -
        'classed INF, MOB, AVI, SPE

        'Engine - all
        'Comp -all
        'Power - all
        'Armor only have INF, MOB
        'Weapon -none
        'Sensor - all

        Call dbEngineLoad(SelectClass)
        Call dbCompLoad(SelectClass)
        Call dbPowerLoad(SelectClass)
        Call dbArmorLoad(SelectClass)
        Call dbSensorLoad(SelectClass)
    End Function

    ''' <summary>
    ''' Reads comma-separated lines from dbUnitBaseData until Peek returns -1 and appends one
    ''' UnitBaseData row per line. Column 0 is Num, column 1 is the Name used as the lookup key, and
    ''' columns 2 to 7 are the six stats.
    ''' </summary>
    Public Function dbUnitBaseDataLoad()
        Dim UnitDataRow As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        While dbUnitBaseData.Peek() <> -1
            Str = dbUnitBaseData.ReadLine()
            StrAry = Str.Split(","c)
            UnitDataRow = Me.DatasetEquip.UnitBaseData.NewRow()
            UnitDataRow("Num") = StrAry(0)
            UnitDataRow("Name") = StrAry(1)
            UnitDataRow("Weight") = StrAry(2)
            UnitDataRow("Space") = StrAry(3)
            UnitDataRow("Health") = StrAry(4)
            UnitDataRow("Armor") = StrAry(5)
            UnitDataRow("View") = StrAry(6)
            UnitDataRow("Speed") = StrAry(7)
            Me.DatasetEquip.UnitBaseData.Rows.Add(UnitDataRow)
        End While
    End Function

    ''' <summary>
    ''' All the loaders below follow one pattern: open the CSV with code page 932, unbind the grid,
    ''' clear the table, keep the lines whose third column equals SelectClass, close the file and
    ''' rebind. Column 0 is never read; column 1 is the name. The rsc path is relative, so it
    ''' resolves against the process's current directory.
    ''' </summary>
    Public Function dbEngineLoad(ByVal SelectClass As String)
        dbEngine = New StreamReader("rsc\engine.csv", Encoding.GetEncoding(932))

        ' The grid stays unbound while its table is emptied and refilled, and it is bound again
        ' once after the loop.
        DataGridEngine.DataSource = Nothing
        Me.DatasetEquip.Engine.Rows.Clear()                         'clear equal rows 

        Dim EngineRow As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        While dbEngine.Peek() <> -1                                 'call database engine.csv
            Str = dbEngine.ReadLine()                               'read first line
            StrAry = Str.Split(","c)                                'and split variable by "," as string

            ' The class tag match is an exact, case-sensitive string comparison; a line with fewer
            ' than ten fields throws IndexOutOfRangeException here or below.
            If StrAry(2) = SelectClass Then
                EngineRow = Me.DatasetEquip.Engine.NewRow()
                EngineRow("Name") = StrAry(1)                       'format as database
                EngineRow("TechLv") = StrAry(3)
                EngineRow("Health") = StrAry(4)
                EngineRow("Power") = StrAry(5)
                EngineRow("ENuse") = StrAry(6)
                EngineRow("Weight") = StrAry(7)
                EngineRow("Space") = StrAry(8)
                EngineRow("Comp") = StrAry(9)
                Me.DatasetEquip.Engine.Rows.Add(EngineRow)          'add database to Engine lists.
            End If
        End While
        ' Closing after the loop releases the file so the next class or unit change can reopen it.
        dbEngine.Close()
        DataGridEngine.DataSource = Me.DatasetEquip.Engine          'and reflection to Datagrid
    End Function

    ''' <summary>
    ''' Uses the same scheme as dbEngineLoad; columns 3 to 9 hold tech level, MaxEN, ENregen,
    ''' Source, Weight, Space and Comp.
    ''' </summary>
    Public Function dbPowerLoad(ByVal SelectClass As String)
        dbPower = New StreamReader("rsc\power.csv", Encoding.GetEncoding(932))

        DataGridPower.DataSource = Nothing
        Me.DatasetEquip.Power.Rows.Clear()                          'clear equal rows 

        Dim PowerRow As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        While dbPower.Peek() <> -1                                  'call database power.csv
            Str = dbPower.ReadLine()                                'read first line
            StrAry = Str.Split(","c)                                'and split variable by "," as string

            If StrAry(2) = SelectClass Then
                PowerRow = Me.DatasetEquip.Power.NewRow()
                PowerRow("Name") = StrAry(1)                        'format as database
                PowerRow("TechLv") = StrAry(3)
                PowerRow("MaxEN") = StrAry(4)
                PowerRow("ENregen") = StrAry(5)
                PowerRow("Source") = StrAry(6)
                PowerRow("Weight") = StrAry(7)
                PowerRow("Space") = StrAry(8)
                PowerRow("Comp") = StrAry(9)
                Me.DatasetEquip.Power.Rows.Add(PowerRow)            'add database to Power lists.
            End If
        End While
        dbPower.Close()
        DataGridPower.DataSource = Me.DatasetEquip.Power            'and reflection to Datagrid
    End Function

    ''' <summary>
    ''' Uses the same scheme as dbEngineLoad; columns 3 to 9 hold tech level, MaxComp, XPbonus,
    ''' ENuse, Weight, Space and Comp.
    ''' </summary>
    Public Function dbCompLoad(ByVal SelectClass As String)
        dbComp = New StreamReader("rsc\computer.csv", Encoding.GetEncoding(932))

        DataGridComp.DataSource = Nothing
        Me.DatasetEquip.Comp.Rows.Clear()                           'clear equal rows 

        Dim CompRow As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        While dbComp.Peek() <> -1                                   'call database computer.csv
            Str = dbComp.ReadLine()                                 'read first line
            StrAry = Str.Split(","c)                                'and split variable by "," as string

            If StrAry(2) = SelectClass Then
                CompRow = Me.DatasetEquip.Comp.NewRow()
                CompRow("Name") = StrAry(1)                         'format as database
                CompRow("TechLv") = StrAry(3)
                CompRow("MaxComp") = StrAry(4)
                CompRow("XPbonus") = StrAry(5)
                CompRow("ENuse") = StrAry(6)
                CompRow("Weight") = StrAry(7)
                CompRow("Space") = StrAry(8)
                CompRow("Comp") = StrAry(9)
                Me.DatasetEquip.Comp.Rows.Add(CompRow)              'add database to Comp lists.
            End If
        End While
        dbComp.Close()
        DataGridComp.DataSource = Me.DatasetEquip.Comp              'and reflection to Datagrid
    End Function

    ''' <summary>
    ''' Weapons are the only category that rescales more than one cell on load; each line needs at
    ''' least thirteen fields.
    ''' </summary>
    Public Function dbWeaponLoad(ByVal SelectClass As String)
        dbWeapon = New StreamReader("rsc\weapon.csv", Encoding.GetEncoding(932))

        DataGridWeapon.DataSource = Nothing
        Me.DatasetEquip.Weapon.Rows.Clear()                         'clear equal rows 

        Dim WeaponRow As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        ' The tag 'brank' skips reading entirely: the table stays empty and the grid unbound,
        ' though the file is still opened and closed.
        If SelectClass <> "brank" Then
            While dbWeapon.Peek() <> -1                             'call database weapon.csv
                Str = dbWeapon.ReadLine()                           'read first line
                StrAry = Str.Split(","c)                            'and split variable by "," as string

                If StrAry(2) = SelectClass Then
                    WeaponRow = Me.DatasetEquip.Weapon.NewRow()     'format as database
                    WeaponRow("Name") = StrAry(1)
                    WeaponRow("TechLv") = StrAry(3)
                    WeaponRow("FP") = StrAry(4)
                    ' CD is stored in hundredths, so raw 150 becomes 1.5. FP/s is FP divided by
                    ' raw CD, times 10000, floored, then divided by 100, which gives two decimals:
                    ' FP 50 with raw CD 150 gives Int(3333.33)/100 = 33.33.
                    WeaponRow("CD") = CDbl(StrAry(5)) / 100
                    WeaponRow("FP/s") = Int((CDbl(StrAry(4)) / CDbl(StrAry(5))) * 10000) / 100
                    ' Range is divided by 20, the same scale dbSensorLoad applies, so raw 400
                    ' shows as 20 in both grids.
                    WeaponRow("Range") = CDbl(StrAry(6)) / 20
                    WeaponRow("Target") = StrAry(7)
                    WeaponRow("Attrib") = StrAry(8)
                    WeaponRow("ENuse") = StrAry(9)
                    WeaponRow("Weight") = StrAry(10)
                    WeaponRow("Space") = StrAry(11)
                    WeaponRow("Comp") = StrAry(12)
                    Me.DatasetEquip.Weapon.Rows.Add(WeaponRow)     'add database to Weapon lists.
                End If
            End While
            ' The grid is rebound only in the reading branch; the 'brank' branch leaves it
            ' unbound.
            DataGridWeapon.DataSource = Me.DatasetEquip.Weapon      'and reflection to Datagrid

        Else
            DataGridWeapon.DataSource = Nothing

        End If
        dbWeapon.Close()
    End Function

    ''' <summary>
    ''' Armor lines carry an Attrib field at column 6, which shifts ENuse through Comp one place
    ''' later than in engine lines, so Comp is column 10.
    ''' </summary>
    Public Function dbArmorLoad(ByVal SelectClass As String)
        dbArmor = New StreamReader("rsc\armor.csv", Encoding.GetEncoding(932))

        DataGridArmor.DataSource = Nothing
        Me.DatasetEquip.Armor.Rows.Clear()                          'clear equal rows 

        Dim ArmorRow As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        While dbArmor.Peek() <> -1                                  'call database armor.csv
            Str = dbArmor.ReadLine()                                'read first line
            StrAry = Str.Split(","c)                                'and split variable by "," as string

            If StrAry(2) = SelectClass Then
                ArmorRow = Me.DatasetEquip.Armor.NewRow()           'format as database
                ArmorRow("Name") = StrAry(1)
                ArmorRow("TechLv") = StrAry(3)
                ArmorRow("Health") = StrAry(4)
                ArmorRow("Armor") = StrAry(5)
                ArmorRow("Attrib") = StrAry(6)
                ArmorRow("ENuse") = StrAry(7)
                ArmorRow("Weight") = StrAry(8)
                ArmorRow("Space") = StrAry(9)
                ArmorRow("Comp") = StrAry(10)
                Me.DatasetEquip.Armor.Rows.Add(ArmorRow)            'add database to Armor lists.
            End If
        End While
        dbArmor.Close()
        DataGridArmor.DataSource = Me.DatasetEquip.Armor            'and reflection to Datagrid

    End Function

    ''' <summary>
    ''' Sensor range is divided by 20 like weapon range, so both grids show ranges on the same
    ''' scale.
    ''' </summary>
    Public Function dbSensorLoad(ByVal SelectClass As String)
        dbSensor = New StreamReader("rsc\sensor.csv", Encoding.GetEncoding(932))

        DataGridSensor.DataSource = Nothing
        Me.DatasetEquip.Sensor.Rows.Clear()                         'clear equal rows 

        Dim SensorRow As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        While dbSensor.Peek() <> -1                                 'call database sensor.csv
            Str = dbSensor.ReadLine()                               'read first line
            StrAry = Str.Split(","c)                                'and split variable by "," as string

            If StrAry(2) = SelectClass Then
                SensorRow = Me.DatasetEquip.Sensor.NewRow()         'format as database
                SensorRow("Name") = StrAry(1)
                SensorRow("TechLv") = StrAry(3)
                SensorRow("Range") = CDbl(StrAry(4)) / 20
                SensorRow("View") = StrAry(5)
                SensorRow("ENuse") = StrAry(6)
                SensorRow("Weight") = StrAry(7)
                SensorRow("Space") = StrAry(8)
                SensorRow("Comp") = StrAry(9)
                Me.DatasetEquip.Sensor.Rows.Add(SensorRow)          'add database to Sensor lists.
            End If
        End While
        dbSensor.Close()
        DataGridSensor.DataSource = Me.DatasetEquip.Sensor          'and reflection to Datagrid
    End Function

    ''' <summary>
    ''' This loader treats 'brank' the way dbWeaponLoad does and reads columns 1 to 10, with Note in
    ''' column 10.
    ''' </summary>
    Public Function dbMisc1Load(ByVal SelectClass As String)
        dbMisc1 = New StreamReader("rsc\misc1.csv", Encoding.GetEncoding(932))

        DataGridMisc1.DataSource = Nothing
        Me.DatasetEquip.Misc1.Rows.Clear()                          'clear equal rows 

        Dim Misc1Row As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        ' Only a real tag reads the file; 'brank' leaves the Misc1 table empty after the Clear
        ' above.
        If SelectClass <> "brank" Then
            While dbMisc1.Peek() <> -1                              'call database misc1.csv
                Str = dbMisc1.ReadLine()                            'read first line
                StrAry = Str.Split(","c)                            'and split variable by "," as string

                If StrAry(2) = SelectClass Then
                    Misc1Row = Me.DatasetEquip.Misc1.NewRow()       'format as database
                    Misc1Row("Name") = StrAry(1)
                    Misc1Row("TechLv") = StrAry(3)
                    Misc1Row("Type") = StrAry(4)
                    Misc1Row("Effect") = StrAry(5)
                    Misc1Row("ENuse") = StrAry(6)
                    Misc1Row("Weight") = StrAry(7)
                    Misc1Row("Space") = StrAry(8)
                    Misc1Row("Comp") = StrAry(9)
                    Misc1Row("Note") = StrAry(10)
                    Me.DatasetEquip.Misc1.Rows.Add(Misc1Row)        'add database to Misc1 lists.
                End If
            End While
            DataGridMisc1.DataSource = Me.DatasetEquip.Misc1        'and reflection to Datagrid

        Else
            DataGridMisc1.DataSource = Nothing

        End If
        dbMisc1.Close()
    End Function

    ''' <summary>
    ''' Identical to dbMisc1Load apart from its file, table and grid; the unit branches mostly pass
    ''' it a unit-specific tag.
    ''' </summary>
    Public Function dbMisc2Load(ByVal SelectClass As String)
        dbMisc2 = New StreamReader("rsc\misc2.csv", Encoding.GetEncoding(932))

        DataGridMisc2.DataSource = Nothing
        Me.DatasetEquip.Misc2.Rows.Clear()                          'clear equal rows 

        Dim Misc2Row As Data.DataRow
        Dim Str As String
        Dim StrAry() As String

        If SelectClass <> "brank" Then
            While dbMisc2.Peek() <> -1                              'call database misc2.csv
                Str = dbMisc2.ReadLine()                            'read first line
                StrAry = Str.Split(","c)                            'and split variable by "," as string

                If StrAry(2) = SelectClass Then
                    Misc2Row = Me.DatasetEquip.Misc2.NewRow()       'format as database
                    Misc2Row("Name") = StrAry(1)
                    Misc2Row("TechLv") = StrAry(3)
                    Misc2Row("Type") = StrAry(4)
                    Misc2Row("Effect") = StrAry(5)
                    Misc2Row("ENuse") = StrAry(6)
                    Misc2Row("Weight") = StrAry(7)
                    Misc2Row("Space") = StrAry(8)
                    Misc2Row("Comp") = StrAry(9)
                    Misc2Row("Note") = StrAry(10)
                    Me.DatasetEquip.Misc2.Rows.Add(Misc2Row)        'add database to Misc2 lists.
                End If
            End While
            DataGridMisc2.DataSource = Me.DatasetEquip.Misc2        'and reflection to Datagrid

        Else
            DataGridMisc2.DataSource = Nothing
        End If
        ' The reader is closed after both branches, so a 'brank' call does not keep the file open.
        dbMisc2.Close()
    End Function
End Class
