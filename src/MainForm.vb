''' <summary>
''' The program's main window: the list of the mercs, File > Save, and the data windows as its children.
''' </summary>
Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MercList As System.Windows.Forms.ListView
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem

    Public Sub New()
        Dim menu As New System.Windows.Forms.MenuStrip()
        Dim fileMenu As New System.Windows.Forms.ToolStripMenuItem("&File")
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem("&Save")
        Me.SaveMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S
        fileMenu.DropDownItems.Add(Me.SaveMenuItem)
        menu.Items.Add(fileMenu)

        Me.MercList = New System.Windows.Forms.ListView()
        Me.MercList.Dock = System.Windows.Forms.DockStyle.Left
        Me.MercList.Width = 220
        Me.MercList.View = System.Windows.Forms.View.Details
        Me.MercList.FullRowSelect = True
        Me.MercList.MultiSelect = False
        Me.MercList.Columns.Add("Index", 50)
        Me.MercList.Columns.Add("Name", 150)
        For Each merc As System.Data.DataRow In Main.GearData.Tables("MERCGEAR").Rows
            Me.MercList.Items.Add(New System.Windows.Forms.ListViewItem(New String() {merc("mIndex"), merc("mName")}))
        Next

        Me.IsMdiContainer = True
        Me.MainMenuStrip = menu
        Me.Controls.Add(Me.MercList)
        Me.Controls.Add(menu)
        Me.ClientSize = New System.Drawing.Size(900, 940)
        Me.Text = "Starting Gear Editor"
    End Sub

    ''' <summary>
    ''' True when one of the open data windows has exactly that title.
    ''' </summary>
    Public Function FormOpen(ByVal formText As String) As Boolean
        For Each child As System.Windows.Forms.Form In Me.MdiChildren
            If child.Text = formText Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Shows the data window as a child of the main window.
    ''' </summary>
    Public Sub ShowForm(ByVal form As System.Windows.Forms.Form)
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub MercList_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MercList.ItemActivate
        For Each merc As System.Windows.Forms.ListViewItem In Me.MercList.SelectedItems
            MercGearDataForm.Open(merc.Text, merc.SubItems(1).Text)
        Next
    End Sub

    ''' <summary>
    ''' Writes the gear records back to the file they came from, a value still being typed in the active
    ''' data window included.
    ''' </summary>
    Private Sub SaveMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveMenuItem.Click
        If Me.ActiveMdiChild IsNot Nothing AndAlso Me.ActiveMdiChild.ActiveControl IsNot Nothing Then
            ' Reading the bound property has the control take the text still being typed, which its
            ' binding then writes; a value that the control cannot show stays as it is.
            For Each columnBinding As System.Windows.Forms.Binding In Me.ActiveMdiChild.ActiveControl.DataBindings
                Microsoft.VisualBasic.Interaction.CallByName(columnBinding.Control, columnBinding.PropertyName, Microsoft.VisualBasic.CallType.Get)
            Next
        End If
        Main.GearData.WriteXml(System.IO.Path.Combine(Main.DataFolder, "MercStartingGear.xml"))
    End Sub
End Class
