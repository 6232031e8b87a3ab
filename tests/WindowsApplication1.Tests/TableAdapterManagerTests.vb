Imports System.IO
Imports WindowsApplication1.BaseDataSetTableAdapters

Public Class TableAdapterManagerTests
    Inherits BaseMdbTest

    ''' <summary>
    ''' Builds a manager whose two adapters each open their own Jet file, so passing two paths puts
    ''' them on different databases.
    ''' </summary>
    Private Shared Function Manager(ByVal clientiDatabase As String, ByVal fornitoriDatabase As String) As TableAdapterManager
        Dim result As New TableAdapterManager() With {.ClientiTableAdapter = New ClientiTableAdapter(), .FornitoriTableAdapter = New FornitoriTableAdapter()}
        result.ClientiTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & clientiDatabase & "'"
        result.FornitoriTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & fornitoriDatabase & "'"
        Return result
    End Function

    ''' <summary>
    ''' Adds one pending row per table, first column left Nothing and Codice set.
    ''' </summary>
    Private Shared Function Changes() As WindowsApplication1.BaseDataSet
        Dim data As New WindowsApplication1.BaseDataSet()
        data.Clienti.Rows.Add(Nothing, "C1")
        data.Fornitori.Rows.Add(Nothing, "F1")
        Return data
    End Function

    <Fact>
    Public Sub UpdateAll_RefusesAdaptersThatWriteToDifferentDatabases()
        ' A copy of BaseMdb at a random temp path gives the second adapter a distinct database
        ' file.
        Dim other As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        File.Copy(BaseMdb, other)

        ' UpdateAll must throw ArgumentException before any save reaches BaseMdb, so Clienti stays
        ' empty.
        Assert.Throws(Of ArgumentException)(Function() Manager(BaseMdb, other).UpdateAll(Changes()))
        Assert.Empty(Sql("SELECT Codice FROM Clienti"))
    End Sub

    <Fact>
    Public Sub UpdateAll_KeepsNothingOfASaveThatFails()
        ' The existing F1 row makes saving the identical Fornitori row fail.
        Sql("INSERT INTO Fornitori (Codice) VALUES (?)", "F1")

        Assert.ThrowsAny(Of Exception)(Function() Manager(BaseMdb, BaseMdb).UpdateAll(Changes()))
        ' The Clienti row from the same failed UpdateAll must not remain.
        Assert.Empty(Sql("SELECT Codice FROM Clienti"))
        Assert.Equal({"F1"}, Sql("SELECT Codice FROM Fornitori"))
    End Sub
End Class
