Partial Public Class MercGearDataForm
    Inherits GUI.BaseDataForm

    ''' <summary>
    ''' InitializeComponent runs before Bind, so the controls exist when the record is bound.
    ''' </summary>
    Public Sub New(ByVal recordID As Integer, ByVal formText As String)
        MyBase.New(recordID, formText)
        InitializeComponent()

        ' The filter is built by concatenation, so an id of 12 gives "mIndex=12".
        Bind("MERCGEAR", "mIndex=" & id)

    End Sub

    Public Shared Sub Open(ByVal id As Integer, ByVal name As String)
        Dim formText As String = "Starting Gear - " & name & " (" & id & ")"

        ' The window title is the only key for the open check, so if a window with that title is
        ' already open, nothing happens. The title holds the index as well as the name, so two
        ' characters sharing a name each get their own window.
        If Not Main.MainWindow.FormOpen(formText) Then
            Main.MainWindow.ShowForm(New MercGearDataForm(id, formText))
        End If
    End Sub
End Class
