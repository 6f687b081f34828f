Imports System.Data
Imports System.Windows.Forms

Public Class StartTests

    ''' <summary>
    ''' Filled by the idle handler, because Application.Run blocks until the form closes and the
    ''' test reads the columns afterwards.
    ''' </summary>
    Private shownColumns As String

    Private Sub CloseMainForm(sender As Object, e As EventArgs)
        ' Unhooks itself first so the handler runs once, not on every later idle cycle.
        RemoveHandler Application.Idle, AddressOf CloseMainForm
        Dim form = CType(Application.OpenForms(0), Form1)
        ' Records the grid's bound property names in column order, comma-joined.
        shownColumns = String.Join(",", form.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.DataPropertyName))
        form.Close()
    End Sub

    <Fact>
    Public Sub MainFormShowsDataTable2AndSettingsAreSavedOnExit()
        ' The stored value is True while the in-memory value is False, so after Reload only a save
        ' on shutdown can make it False.
        My.Settings.das = True
        My.Settings.Save()
        My.Settings.das = False
        Try
            AddHandler Application.Idle, AddressOf CloseMainForm
            ' Runs the real startup path with no arguments; the Idle event fires once the message
            ' loop starts and closes the form.
            My.Application.Run(New String() {})

            Assert.Equal("DataColumn1,DataColumn2,DataColumn3", shownColumns)
            My.Settings.Reload()
            Assert.False(My.Settings.das)
        Finally
            ' Restores the stored value even if an assertion failed.
            My.Settings.das = True
            My.Settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub RowAddedThroughGridBindingLandsInFormDataSet()
        Using form As New Form1()
            Dim binding = CType(form.DataGridView1.DataSource, BindingSource)
            ' AddNew on a DataTable-backed BindingSource yields a DataRowView; EndEdit commits it
            ' into the table so it becomes row 0.
            CType(binding.AddNew(), DataRowView)("DataColumn1") = "typed"
            binding.EndEdit()

            Assert.Equal("typed", form.ExcelDataSet.DataTable2(0).DataColumn1)
        End Using
    End Sub

End Class
