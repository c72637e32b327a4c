''' <summary>
''' The program's start: it loads the game data from the folder given as the first argument and runs the main window.
''' </summary>
Public Module Main

    ''' <summary>
    ''' The one main window, the parent of the data windows.
    ''' </summary>
    Public MainWindow As MainForm

    ''' <summary>
    ''' The folder that the data was read from, and that Save writes to.
    ''' </summary>
    Public DataFolder As String

    ''' <summary>
    ''' The starting gear records, read from MercStartingGear.xml.
    ''' </summary>
    Public GearData As System.Data.DataSet

    ''' <summary>
    ''' The items that every item ComboBox picks from, read from Items.xml.
    ''' </summary>
    Public ItemData As System.Data.DataSet

    Public Sub Main(ByVal args() As String)
        Start(args(0))
        System.Windows.Forms.Application.Run(MainWindow)
    End Sub

    ''' <summary>
    ''' Loads the data from the folder and creates the main window.
    ''' </summary>
    Public Sub Start(ByVal folder As String)
        DataFolder = folder
        GearData = LoadData("MercStartingGear")
        ItemData = LoadData("Items")
        MainWindow = New MainForm()
    End Sub

    ''' <summary>
    ''' Reads the file name.xml of the data folder with the schema name.xsd that the program holds.
    ''' </summary>
    Private Function LoadData(ByVal name As String) As System.Data.DataSet
        Dim data As New System.Data.DataSet()
        Using schema As System.IO.Stream = GetType(MainForm).Assembly.GetManifestResourceStream(name & ".xsd")
            data.ReadXmlSchema(schema)
        End Using
        data.ReadXml(System.IO.Path.Combine(DataFolder, name & ".xml"), System.Data.XmlReadMode.IgnoreSchema)
        Return data
    End Function
End Module
