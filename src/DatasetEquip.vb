''' <summary>
''' The tables that the loaders fill and the grids show. Each table is named as the
''' DataGridTableStyle that shows it, and its columns stand in the order of that style's
''' columns, since the DoubleClick handlers read the grid by column index.
''' </summary>
Public Class DatasetEquip
    Inherits System.Data.DataSet

    Public ReadOnly UnitBaseData As DataTable = AddTable("UnitBaseData", "Num", "Name", "Weight", "Space", "Health", "Armor", "View", "Speed")
    Public ReadOnly Engine As DataTable = AddTable("Engine", "Name", "TechLv", "Health", "Power", "ENuse", "Weight", "Space", "Comp")
    Public ReadOnly Power As DataTable = AddTable("Power", "Name", "TechLv", "MaxEN", "ENregen", "Source", "Weight", "Space", "Comp")
    Public ReadOnly Comp As DataTable = AddTable("Comp", "Name", "TechLv", "MaxComp", "XPbonus", "ENuse", "Weight", "Space", "Comp")
    Public ReadOnly Weapon As DataTable = AddTable("Weapon", "Name", "TechLv", "FP", "CD", "FP/s", "Range", "Target", "Attrib", "ENuse", "Weight", "Space", "Comp")
    Public ReadOnly Armor As DataTable = AddTable("Armor", "Name", "TechLv", "Health", "Armor", "Attrib", "ENuse", "Weight", "Space", "Comp")
    Public ReadOnly Sensor As DataTable = AddTable("Sensor", "Name", "TechLv", "Range", "View", "ENuse", "Weight", "Space", "Comp")
    Public ReadOnly Misc1 As DataTable = AddTable("Misc1", "Name", "TechLv", "Type", "Effect", "ENuse", "Weight", "Space", "Comp", "Note")
    Public ReadOnly Misc2 As DataTable = AddTable("Misc2", "Name", "TechLv", "Type", "Effect", "ENuse", "Weight", "Space", "Comp", "Note")

    ''' <summary>
    ''' Every column holds text; the handlers convert what they read.
    ''' </summary>
    Private Function AddTable(ByVal TableName As String, ByVal ParamArray ColumnNames() As String) As DataTable
        Dim Table As DataTable = Tables.Add(TableName)
        For Each ColumnName As String In ColumnNames
            Table.Columns.Add(ColumnName)
        Next
        Return Table
    End Function
End Class
