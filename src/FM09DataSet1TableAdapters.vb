Namespace FM09DataSet1TableAdapters

    '''<summary>
    '''Reads one table of FM09DataSet1 from the database that My.Settings.FM09ConnectionString names,
    '''and writes its changed rows back. A command builder makes the insert, update and delete commands
    '''(with parameters) from the select command and the table's primary key.
    '''</summary>
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Protected Sub New(ByVal selectCommand As String)
            MyBase.New
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter(selectCommand, Global.FM_Soundeditor.My.MySettings.Default.FM09ConnectionString)
            'The builder hooks itself into the adapter and makes its commands when rows are written.
            Dim builder As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(Me._adapter)
        End Sub

        Public Property ClearBeforeFill() As Boolean

        '''<summary>Fills the table from the database and returns the count of rows read.</summary>
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me._adapter.Fill(dataTable)
        End Function

        Friend Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me._adapter.Update(dataRows)
        End Function
    End Class

    Public Class LandTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("SELECT [Land-Nr], Land FROM Land")
        End Sub
    End Class

    Public Class MasterTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("SELECT EditorID, Name, [Land-Nr], Kurznamen FROM Master")
        End Sub
    End Class

    '''<summary>
    '''Writes the changes of both tables back: inserts and updates Land before Master, deletes Master
    '''before Land, so that a club never points at a country the database lacks.
    '''</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property LandTableAdapter() As LandTableAdapter

        Public Property MasterTableAdapter() As MasterTableAdapter

        '''<summary>Returns the count of rows written.</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As Global.FM_Soundeditor.FM09DataSet1) As Integer
            Dim result As Integer = 0
            For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
                result = (result + Me.LandTableAdapter.Update(dataSet.Land.Select("", "", state)))
                result = (result + Me.MasterTableAdapter.Update(dataSet.Master.Select("", "", state)))
            Next
            result = (result + Me.MasterTableAdapter.Update(dataSet.Master.Select("", "", Global.System.Data.DataViewRowState.Deleted)))
            result = (result + Me.LandTableAdapter.Update(dataSet.Land.Select("", "", Global.System.Data.DataViewRowState.Deleted)))
            Return result
        End Function
    End Class
End Namespace
