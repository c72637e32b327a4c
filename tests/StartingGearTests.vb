''' <summary>
''' The Starting Gear window and the program's start, run as the program joins them: Main.Start on a
''' copy of the sample data, then the window opened through MercGearDataForm.Open.
''' </summary>
Public Class StartingGearTests
    Implements System.IDisposable

    ''' <summary>
    ''' Each test gets a fresh, randomly named folder under the temp path, so Save writes to a
    ''' private copy and never touches the sample data.
    ''' </summary>
    Private ReadOnly folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())

    Public Sub New()
        System.IO.Directory.CreateDirectory(folder)
        ' The copy takes every file in the data folder next to the test binary, which must include
        ' MercStartingGear.xml and Items.xml because Start reads both.
        For Each file As String In System.IO.Directory.GetFiles(System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "data"))
            System.IO.File.Copy(file, System.IO.Path.Combine(folder, System.IO.Path.GetFileName(file)))
        Next
        ' Start has to run before Show, because Start is what creates MainWindow; it also loads
        ' GearData and ItemData, which the window's list and bindings read.
        GUI.Main.Start(folder)
        GUI.Main.MainWindow.Show()
    End Sub

    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' The main window is disposed before the folder is deleted, and the recursive delete
        ' removes the copied and saved files with the folder.
        GUI.Main.MainWindow.Dispose()
        System.IO.Directory.Delete(folder, True)
    End Sub

    Private Function OpenGear(ByVal index As Integer, ByVal name As String) As GUI.MercGearDataForm
        GUI.MercGearDataForm.Open(index, name)
        ' This takes the last MDI child to be the window that Open has just shown.
        Return GUI.Main.MainWindow.MdiChildren.Last()
    End Function

    <Xunit.Fact>
    Public Sub StartListsTheMercsOfTheDataFolder()
        ' Each entry joins the Index column text and the Name sub-item, giving, for example, "1
        ' Boris Kettle".
        Dim names = GUI.Main.MainWindow.MercList.Items.Cast(Of System.Windows.Forms.ListViewItem)().Select(Function(item) item.Text & " " & item.SubItems(1).Text)
        Xunit.Assert.Equal(New String() {"0 Ada Halloway", "1 Boris Kettle", "2 Celia Marsh"}, names)
    End Sub

    <Xunit.Fact>
    Public Sub ChoosingAMercOpensOneWindowForItsTitle()
        ' ItemActivate is what a double-click or Enter raises, also a double-click below the last merc.
        Dim activate As System.Reflection.MethodInfo = GetType(System.Windows.Forms.ListView).GetMethod("OnItemActivate", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
        activate.Invoke(GUI.Main.MainWindow.MercList, New Object() {System.EventArgs.Empty})
        ' With no item selected, the handler's loop over SelectedItems runs zero times, so no
        ' window opens.
        Xunit.Assert.Empty(GUI.Main.MainWindow.MdiChildren)

        GUI.Main.MainWindow.MercList.Items(1).Selected = True
        GUI.Main.MainWindow.MercList.Items(1).Focused = True
        activate.Invoke(GUI.Main.MainWindow.MercList, New Object() {System.EventArgs.Empty})
        ' Opening the same merc a second time must not add another window, and Assert.Single below
        ' checks that only one child exists.
        GUI.MercGearDataForm.Open(1, "Boris Kettle")

        Dim child As System.Windows.Forms.Form = Xunit.Assert.Single(GUI.Main.MainWindow.MdiChildren)
        Xunit.Assert.Equal("Starting Gear - Boris Kettle (1)", child.Text)
        Xunit.Assert.True(GUI.Main.MainWindow.FormOpen("Starting Gear - Boris Kettle (1)"))
        ' FormOpen compares whole titles, so a prefix of an open title gives False.
        Xunit.Assert.False(GUI.Main.MainWindow.FormOpen("Starting Gear - Boris"))

        ' Another merc of the same name gets a window of its own.
        GUI.Main.GearData.Tables("MERCGEAR").Rows(2)("mName") = "Boris Kettle"
        ' Row 2 now has the same name as row 1, so only the index in the title tells the two
        ' windows apart.
        GUI.MercGearDataForm.Open(2, "Boris Kettle")
        Xunit.Assert.Equal(2, GUI.Main.MainWindow.MdiChildren.Length)
        Xunit.Assert.Equal("2", CType(GUI.Main.MainWindow.MdiChildren.Last(), GUI.MercGearDataForm).IndexLabel.Text)
    End Sub

    <Xunit.Fact>
    Public Sub TheWindowShowsTheRecordOfItsMerc()
        Dim gear As GUI.MercGearDataForm = OpenGear(2, "Celia Marsh")

        Xunit.Assert.Equal("Celia Marsh", gear.NameLabel.Text)
        Xunit.Assert.Equal("2", gear.IndexLabel.Text)
        Xunit.Assert.Equal("Greyfield Helmet", gear.HelmetComboBox.Text)
        ' NumericUpDown.Value is a Decimal, which is why the expected values carry the D suffix.
        Xunit.Assert.Equal(60D, gear.HelmetStatusUpDown.Value)
        Xunit.Assert.True(gear.HelmetDroppableCheckBox.Checked)
        Xunit.Assert.False(gear.WeaponDropCheckBox.Checked)
        Xunit.Assert.Equal("Rucksack", gear.BPackComboBox.Text)
        Xunit.Assert.Equal(5D, gear.BigPocket0QtyUpDown.Value)
        Xunit.Assert.Equal("Nothing", gear.ComboBox8.Text)
        Xunit.Assert.Equal("Field Dressing Kit", gear.ComboBox1.Text)
    End Sub

    <Xunit.Fact>
    Public Sub EditsReachTheRecordAndSaveWritesThem()
        Dim gear As GUI.MercGearDataForm = OpenGear(1, "Boris Kettle")
        ' Each assignment raises a property change, and the OnPropertyChanged binding writes it to
        ' the record; EndRecordEdit then ends the edit, which the Current-version reads below rely
        ' on.
        gear.HelmetComboBox.SelectedValue = 4
        gear.VestStatusUpDown.Value = 55D
        gear.VestDropCheckBox.Checked = True
        gear.NumericUpDown17.Value = 9D
        ' A status typed into the focused field, with no other field chosen since, is saved too.
        gear.ActiveControl = gear.WeaponStatusUpDown
        ' Typing into the inner TextBox changes the text but not Value, so nothing is written
        ' until Save reads Value through the active control's binding.
        gear.WeaponStatusUpDown.Controls.OfType(Of System.Windows.Forms.TextBox)().Single().Text = "45"

        ' The record holds the edits as its current values: no edit is left pending.
        Dim record As System.Data.DataRow = GUI.Main.GearData.Tables("MERCGEAR").Select("mIndex=1")(0)
        Xunit.Assert.Equal(4, record("mHelmet", System.Data.DataRowVersion.Current))
        Xunit.Assert.Equal(55, record("mVestStatus", System.Data.DataRowVersion.Current))
        ' A checked CheckBox is expected in the column as 1.
        Xunit.Assert.Equal(1, record("mVestDrop", System.Data.DataRowVersion.Current))

        GUI.Main.MainWindow.SaveMenuItem.PerformClick()
        Dim saved As New System.Xml.XmlDocument()
        saved.Load(System.IO.Path.Combine(folder, "MercStartingGear.xml"))
        ' The XPath picks the MERCGEAR element whose mIndex child is 1.
        Dim merc As System.Xml.XmlNode = saved.SelectSingleNode("/MERCGEARLIST/MERCGEAR[mIndex=1]")
        Xunit.Assert.Equal("4", merc("mHelmet").InnerText)
        Xunit.Assert.Equal("55", merc("mVestStatus").InnerText)
        Xunit.Assert.Equal("1", merc("mVestDrop").InnerText)
        ' mSmall0Quantity is not checked before saving, so this assert alone shows that
        ' NumericUpDown17's edit was written.
        Xunit.Assert.Equal("9", merc("mSmall0Quantity").InnerText)
        Xunit.Assert.Equal("45", merc("mWeaponStatus").InnerText)
        ' Three MERCGEAR elements show that Save writes every record, not only the edited one.
        Xunit.Assert.Equal(3, saved.SelectNodes("/MERCGEARLIST/MERCGEAR").Count)
    End Sub
End Class
