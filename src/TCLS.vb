' Defines the program's main window, a Windows Forms form that Main starts on a single-threaded
' apartment thread. It declares the designer controls: the menus, a tab control with one page per
' part category, numeric and combo inputs, and a set of labels. At construction it also opens a
' Shift_JIS text reader for each CSV data file under rsc. The order matters. The base form is
' built first, then the field initializers open the nine readers, and only then does
' InitializeComponent create the controls. Dispose releases the component container before the
' base form.
Imports System.IO
Imports System.Text
Imports System.Data.OleDb
Imports System.Media
Imports System.Drawing.Drawing2D
Imports System.Runtime.Serialization.Formatters.Binary


Partial Public Class TCLS : Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms and the common dialogs declared below use COM, which needs STAThread.
    ''' Application.Run starts the message loop on this form and returns only when the form closes.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New TCLS())
    End Sub

    ''' <summary>
    ''' VB runs this class's field initializers right after MyBase.New and before
    ''' InitializeComponent. So every CSV reader is opened before any control exists, and a missing
    ''' file throws out of this constructor before Application.Run receives a form.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub
    ''' <summary>
    ''' disposing is True only on an explicit Dispose call. On the finalizer path (False) the
    ''' managed components container is not touched, and MyBase.Dispose runs in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components can be Nothing when no designer component needed a container, so it is
            ' checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Variable Declarations "


    ''' <summary>
    ''' Holds the non-control components, so that Dispose can release all of them through one call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields' events. Assigning a new object to a
    ''' field moves the bound handlers to that object.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabEngine As System.Windows.Forms.TabPage
    Friend WithEvents TabPower As System.Windows.Forms.TabPage
    Friend WithEvents TabComp As System.Windows.Forms.TabPage
    Friend WithEvents TabWeapon As System.Windows.Forms.TabPage
    Friend WithEvents TabArmor As System.Windows.Forms.TabPage
    Friend WithEvents TabSensor As System.Windows.Forms.TabPage
    Friend WithEvents TabMisc1 As System.Windows.Forms.TabPage
    Friend WithEvents TabMisc2 As System.Windows.Forms.TabPage
    Friend WithEvents File As System.Windows.Forms.MenuItem
    Friend WithEvents OpenProfile As System.Windows.Forms.MenuItem
    Friend WithEvents SaveNew As System.Windows.Forms.MenuItem
    Friend WithEvents Shutdown As System.Windows.Forms.MenuItem
    Friend WithEvents Help As System.Windows.Forms.MenuItem
    Friend WithEvents Version As System.Windows.Forms.MenuItem
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents BoxStatus As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BoxChara As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown values are Decimal and are kept within each control's Minimum to Maximum
    ''' range.
    ''' </summary>
    Friend WithEvents DataMech As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataTac As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataHonor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BoxUnit As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DataLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents StatusBarPanelUpdate As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanelFile As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BoxEquip As System.Windows.Forms.GroupBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Reading SelectedIndex from these combo boxes gives -1 while nothing is selected.
    ''' </summary>
    Friend WithEvents DataClass As System.Windows.Forms.ComboBox
    Friend WithEvents DataRank As System.Windows.Forms.ComboBox
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents DataUnit As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCd As System.Windows.Forms.Label
    Friend WithEvents LabelFps As System.Windows.Forms.Label
    Friend WithEvents LabelFp As System.Windows.Forms.Label
    Friend WithEvents LabelEnRegen As System.Windows.Forms.Label
    Friend WithEvents LabelMaxEn As System.Windows.Forms.Label
    Friend WithEvents LabelSpeed As System.Windows.Forms.Label
    Friend WithEvents LabelView As System.Windows.Forms.Label
    Friend WithEvents LabelArmor As System.Windows.Forms.Label
    Friend WithEvents LabelHealth As System.Windows.Forms.Label
    Friend WithEvents LabelClass As System.Windows.Forms.Label
    Friend WithEvents LabelMaxComp As System.Windows.Forms.Label
    Friend WithEvents LabelMaxSpace As System.Windows.Forms.Label
    Friend WithEvents LabelMaxWeight As System.Windows.Forms.Label
    Friend WithEvents LabelComp As System.Windows.Forms.Label
    Friend WithEvents LabelSpace As System.Windows.Forms.Label
    Friend WithEvents LabelWeight As System.Windows.Forms.Label


#End Region

#Region " Global Variables "


    ''' <summary>
    ''' Each reader decodes with code page 932 (Shift_JIS), so these CSV files must be saved in that
    ''' encoding; non-ASCII text saved as UTF-8 would decode wrongly. The relative rsc\ path
    ''' resolves against the process's current directory, not the executable's folder. Starting the
    ''' program from another directory therefore throws FileNotFoundException or
    ''' DirectoryNotFoundException.
    ''' </summary>
    Dim dbUnitBaseData As New System.IO.StreamReader("rsc\UnitBaseData.csv", System.Text.Encoding.GetEncoding(932))
    Dim dbEngine As New System.IO.StreamReader("rsc\engine.csv", System.Text.Encoding.GetEncoding(932))
    Dim dbComp As New System.IO.StreamReader("rsc\computer.csv", System.Text.Encoding.GetEncoding(932))
    Dim dbPower As New System.IO.StreamReader("rsc\power.csv", System.Text.Encoding.GetEncoding(932))
    Dim dbWeapon As New System.IO.StreamReader("rsc\weapon.csv", System.Text.Encoding.GetEncoding(932))
    Dim dbArmor As New System.IO.StreamReader("rsc\armor.csv", System.Text.Encoding.GetEncoding(932))
    Dim dbSensor As New System.IO.StreamReader("rsc\sensor.csv", System.Text.Encoding.GetEncoding(932))
    Dim dbMisc1 As New System.IO.StreamReader("rsc\misc1.csv", System.Text.Encoding.GetEncoding(932))
    ''' <summary>
    ''' All nine readers share the same encoding and folder rule. Each is positioned at the start of
    ''' its file when the form is created, so any reading code sees the rows in file order.
    ''' </summary>
    Dim dbMisc2 As New System.IO.StreamReader("rsc\misc2.csv", System.Text.Encoding.GetEncoding(932))


#End Region

End Class
