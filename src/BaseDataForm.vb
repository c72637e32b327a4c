''' <summary>
''' The base of the program's data windows: it keeps the id of the record that the window edits and
''' binds each control whose Tag names a column to that column of the record.
''' </summary>
Public Class BaseDataForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The id of the record that the window edits.
    ''' </summary>
    Protected ReadOnly id As Integer

    Public Sub New(ByVal recordID As Integer, ByVal formText As String)
        id = recordID
        Text = formText
    End Sub

    ''' <summary>
    ''' Binds every control whose Tag names a column of the table, also inside group boxes, to that
    ''' column of the row that the filter selects. An item ComboBox picks from the items table.
    ''' </summary>
    Protected Sub Bind(ByVal tableName As String, ByVal filter As String)
        BindControls(Controls, New System.Data.DataView(Main.GearData.Tables(tableName), filter, "", System.Data.DataViewRowState.CurrentRows))
    End Sub

    Private Sub BindControls(ByVal children As System.Windows.Forms.Control.ControlCollection, ByVal record As System.Data.DataView)
        For Each child As System.Windows.Forms.Control In children
            BindControls(child.Controls, record)
            If TypeOf child.Tag IsNot String OrElse Not record.Table.Columns.Contains(child.Tag) Then Continue For

            Dim propertyName As String = "Text"
            If TypeOf child Is System.Windows.Forms.NumericUpDown Then
                propertyName = "Value"
            ElseIf TypeOf child Is System.Windows.Forms.CheckBox Then
                propertyName = "Checked"
            ElseIf TypeOf child Is System.Windows.Forms.ComboBox Then
                Dim itemBox As System.Windows.Forms.ComboBox = child
                itemBox.DataSource = New System.Data.DataView(Main.ItemData.Tables("ITEM"))
                itemBox.DisplayMember = "szLongItemName"
                itemBox.ValueMember = "uiIndex"
                propertyName = "SelectedValue"
            End If

            Dim columnBinding As System.Windows.Forms.Binding = child.DataBindings.Add(propertyName, record, child.Tag, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            AddHandler columnBinding.BindingComplete, AddressOf EndRecordEdit
        Next
    End Sub

    ''' <summary>
    ''' Ends the record's pending edit once a control has written to it, so that the record holds the edit.
    ''' </summary>
    Private Sub EndRecordEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs)
        If e.BindingCompleteContext = System.Windows.Forms.BindingCompleteContext.DataSourceUpdate Then
            e.Binding.BindingManagerBase.EndCurrentEdit()
        End If
    End Sub
End Class
