Imports System.Reflection

''' <summary>
''' Opens the window as Main does and raises the events that a user's mouse would.
''' </summary>
Public MustInherit Class Start
    Implements IDisposable

    Protected ReadOnly Form As TCLS = New TCLS()

    Public Sub New()
        ' Show runs Load, which picks the first class, unit and rank.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the grid's tab, makes Row current and raises the grid's DoubleClick, as a
    ''' double-click on its row header does.
    ''' </summary>
    Protected Sub DoubleClickRow(ByVal Grid As DataGrid, ByVal Row As Integer)
        Form.Tab.SelectedTab = CType(Grid.Parent, TabPage)
        Grid.CurrentCell = New DataGridCell(Row, 0)
        Raise(Grid, "OnDoubleClick", EventArgs.Empty)
    End Sub

    Protected Sub EquipAll(ByVal Row As Integer)
        For Each Grid As DataGrid In New DataGrid() {Form.DataGridEngine, Form.DataGridPower, Form.DataGridComp, Form.DataGridWeapon, Form.DataGridArmor, Form.DataGridSensor, Form.DataGridMisc1, Form.DataGridMisc2}
            DoubleClickRow(Grid, Row)
        Next
    End Sub

    Protected Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, New Object() {Args})
    End Sub
End Class
