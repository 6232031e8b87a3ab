Imports System.IO
Imports System.Runtime.InteropServices

' The tests share Base.mdb beside the test host, and one X display.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Writes the old program's Paradox tables, through pxlib, for the import to read.</summary>
Friend Module Paradox
    <DllImport("libpx.so.0")> Private Function PX_new() As IntPtr
    End Function
    <DllImport("libpx.so.0")> Private Function PX_create_file(ByVal pxdoc As IntPtr, ByVal fields As IntPtr, ByVal numfields As Integer, ByVal filename As String, ByVal type As Integer) As Integer
    End Function
    <DllImport("libpx.so.0")> Private Function PX_set_value(ByVal pxdoc As IntPtr, ByVal name As String, ByVal value As Single) As Integer
    End Function
    <DllImport("libpx.so.0")> Private Sub PX_put_data_alpha(ByVal pxdoc As IntPtr, ByVal data As IntPtr, ByVal len As Integer, ByVal value As Byte())
    End Sub
    <DllImport("libpx.so.0")> Private Sub PX_put_data_short(ByVal pxdoc As IntPtr, ByVal data As IntPtr, ByVal len As Integer, ByVal value As Short)
    End Sub
    <DllImport("libpx.so.0")> Private Sub PX_put_data_double(ByVal pxdoc As IntPtr, ByVal data As IntPtr, ByVal len As Integer, ByVal value As Double)
    End Sub
    <DllImport("libpx.so.0")> Private Function PX_put_record(ByVal pxdoc As IntPtr, ByVal data As IntPtr) As Integer
    End Function
    <DllImport("libpx.so.0")> Private Sub PX_close(ByVal pxdoc As IntPtr)
    End Sub
    <DllImport("libpx.so.0")> Private Sub PX_delete(ByVal pxdoc As IntPtr)
    End Sub

    ' The old program's tables. "città" is stored in Windows-1252 under code page 850, so Jet
    ' (and Form1) read it as "cittÓ".
    Public Const Anagrafica As String = "codice:A10,nome:A40,indirizzo:A40,cap:A5,città:A30,prov:A2,nazione:A20,codicefiscale:A16,partitaiva:A11,telefono:A15,cellulare:A15,fax:A15,email:A40,web:A40,banca:A40,iban:A27,bic:A11,note:A80,AutTratDati:S"
    Public Const Tecnici As String = "codice:A10,nome:A40,indirizzo:A40,cap:A5,città:A30,prov:A2,nazione:A20,codicefiscale:A16,partitaiva:A11,telefono:A15,cellulare:A15,fax:A15,email:A40"
    Public Const Articoli As String = "codice:A15,barcode:A13,descrizione:A60,um:A5,costo:N,note:A80"

    ''' <summary>Writes a table of fields "name:A40" (alpha), "name:S" (short) or "name:N" (number);
    ''' Nothing leaves a field blank. Text is stored under code page 850.</summary>
    Sub WriteTable(ByVal file As String, ByVal fields As String, ByVal ParamArray rows As Object()())
        Dim specs As String()() = fields.Split(","c).Select(Function(f) f.Split(":"c)).ToArray()
        Dim lengths As Integer() = specs.Select(Function(s) If(s(1)(0) = "A"c, CInt(s(1).Substring(1)), If(s(1) = "S", 2, 8))).ToArray()
        ' pxfield_t (name, type, len, decimals), allocated as pxlib frees it.
        Dim pxfields As IntPtr = Marshal.AllocHGlobal(24 * specs.Length)
        For i As Integer = 0 To specs.Length - 1
            Dim name As Byte() = Text.Encoding.GetEncoding(1252).GetBytes(specs(i)(0) & ChrW(0))
            Dim namePointer As IntPtr = Marshal.AllocHGlobal(name.Length)
            Marshal.Copy(name, 0, namePointer, name.Length)
            Marshal.WriteIntPtr(pxfields, 24 * i, namePointer)
            Marshal.WriteByte(pxfields, 24 * i + 8, CByte(If(specs(i)(1)(0) = "A"c, 1, If(specs(i)(1) = "S", 3, 6))))
            Marshal.WriteInt32(pxfields, 24 * i + 12, lengths(i))
            Marshal.WriteInt32(pxfields, 24 * i + 16, 0)
        Next
        Dim pxdoc As IntPtr = PX_new()
        Assert.Equal(0, PX_create_file(pxdoc, pxfields, specs.Length, file, 2))
        PX_set_value(pxdoc, "codepage", 850)
        Dim record As IntPtr = Marshal.AllocHGlobal(lengths.Sum())
        For Each row As Object() In rows
            Marshal.Copy(New Byte(lengths.Sum() - 1) {}, 0, record, lengths.Sum())
            Dim offset As Integer = 0
            For i As Integer = 0 To specs.Length - 1
                If row(i) IsNot Nothing Then
                    Select Case specs(i)(1)(0)
                        Case "A"c : PX_put_data_alpha(pxdoc, IntPtr.Add(record, offset), lengths(i), Text.Encoding.GetEncoding(850).GetBytes(CStr(row(i)) & ChrW(0)))
                        Case "S"c : PX_put_data_short(pxdoc, IntPtr.Add(record, offset), 2, CShort(row(i)))
                        Case "N"c : PX_put_data_double(pxdoc, IntPtr.Add(record, offset), 8, CDbl(row(i)))
                    End Select
                End If
                offset += lengths(i)
            Next
            PX_put_record(pxdoc, record)
        Next
        Marshal.FreeHGlobal(record)
        PX_close(pxdoc)
        PX_delete(pxdoc)
    End Sub

    ''' <summary>A new folder with the old program's Idraulico.exe and an empty Dati folder beside
    ''' it; returns the executable's path, as Sfoglia... gives it.</summary>
    Function NewInstallation() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "Dati"))
        File.WriteAllText(Path.Combine(folder, "Idraulico.exe"), "")
        Return Path.Combine(folder, "Idraulico.exe")
    End Function
End Module

''' <summary>Base.mdb beside the program: here the test host, since Form1 looks in
''' Application.StartupPath. Each test starts from the shipped, empty Base.mdb.</summary>
Public MustInherit Class BaseMdbTest
    Implements IDisposable

    Protected Shared ReadOnly BaseMdb As String = Path.Combine(Application.StartupPath, "Base.mdb")

    Protected Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Base.mdb"), BaseMdb, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(BaseMdb)
    End Sub

    ''' <summary>Runs SQL on Base.mdb, its values as "?" parameters; returns each row read as its
    ''' values joined by "|", a field left empty (NULL or "") as "".</summary>
    Protected Shared Function Sql(ByVal text As String, ByVal ParamArray values As Object()) As String()
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & BaseMdb)
            connection.Open()
            Dim command As New Mono.Data.Sqlite.SqliteCommand(text, connection)
            For Each value As Object In values
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
            Next
            Using reader As Mono.Data.Sqlite.SqliteDataReader = command.ExecuteReader()
                Dim rows As New List(Of String)
                While reader.Read()
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) If(reader.IsDBNull(i), "", CStr(reader(i))))))
                End While
                Return rows.ToArray()
            End Using
        End Using
    End Function
End Class

''' <summary>Answers, in order, each message box that opens while it lives, and keeps their texts.</summary>
Friend Class Prompts
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private ReadOnly timer As New Timer() With {.Interval = 50}
    Private answered As Form

    Sub New(ByVal ParamArray answers As String())
        Me.answers = New Queue(Of String)(answers)
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms
            If box.GetType().Name <> "MessageBoxForm" OrElse box Is answered Then Continue For
            Dim answer As String = If(answers.Count > 0, answers.Peek(), "OK")
            ' The buttons appear once the box is laid out.
            Dim button As Button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer)
            If button Is Nothing Then Exit For
            answered = box
            If answers.Count > 0 Then answers.Dequeue()
            Texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            button.PerformClick()
            Exit For
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
