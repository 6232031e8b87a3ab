' Stand-in for the Jet OLE DB provider (see OleDb.vb): the part that reads a Paradox table, through
' Debian's pxlib (libpx.so.0, package pxlib1). Names and text are decoded with the code page in
' the table's header; a blank field reads as DBNull.
Namespace Global.System.Data.OleDb

    Friend Module Paradox

        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Function PX_new() As IntPtr
        End Function
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Function PX_open_file(ByVal pxdoc As IntPtr, ByVal filename As String) As Integer
        End Function
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Function PX_get_value(ByVal pxdoc As IntPtr, ByVal name As String, ByRef value As Single) As Integer
        End Function
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Function PX_get_num_fields(ByVal pxdoc As IntPtr) As Integer
        End Function
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Function PX_get_field(ByVal pxdoc As IntPtr, ByVal i As Integer) As IntPtr
        End Function
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Function PX_get_num_records(ByVal pxdoc As IntPtr) As Integer
        End Function
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Function PX_retrieve_record(ByVal pxdoc As IntPtr, ByVal recno As Integer) As IntPtr
        End Function
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Sub PX_close(ByVal pxdoc As IntPtr)
        End Sub
        <Runtime.InteropServices.DllImport("libpx.so.0")> Private Sub PX_delete(ByVal pxdoc As IntPtr)
        End Sub
        <Runtime.InteropServices.DllImport("libc")> Private Sub free(ByVal pointer As IntPtr)
        End Sub

        ' Paradox field types (paradox.h) and the column types they are read as.
        Private Function ColumnType(ByVal fieldType As Byte) As Type
            Select Case fieldType
                Case &H1 : Return GetType(String)
                Case &H3 : Return GetType(Short)
                Case &H4 : Return GetType(Integer)
                Case &H5, &H6 : Return GetType(Double)
                ' Every other field type, dates among them, becomes an Object column that
                ' ReadTable leaves DBNull in every row, whereas Jet reads such fields as values.
                Case Else : Return GetType(Object)
            End Select
        End Function

        ''' <summary>Reads the table NAME.db of the folder, its name matched without regard to case.</summary>
        Friend Function ReadTable(ByVal folder As String, ByVal name As String) As DataTable
            Dim file As String = Global.System.IO.Directory.GetFiles(folder).FirstOrDefault(Function(f) String.Equals(Global.System.IO.Path.GetFileName(f), name & ".db", StringComparison.OrdinalIgnoreCase))
            If file Is Nothing Then Throw New Global.System.IO.FileNotFoundException("Tabella '" & name & "' non trovata in '" & folder & "'.")
            Dim pxdoc As IntPtr = PX_new()
            Try
                If PX_open_file(pxdoc, file) < 0 Then Throw New Global.System.IO.IOException("Impossibile aprire '" & file & "'.")
                Dim codepage As Single
                PX_get_value(pxdoc, "codepage", codepage)
                Dim encoding As Global.System.Text.Encoding = Global.System.Text.Encoding.GetEncoding(CInt(codepage))
                Dim table As New DataTable(name)
                For i As Integer = 0 To PX_get_num_fields(pxdoc) - 1
                    ' pxfield_t: the name pointer, then the type.
                    Dim field As IntPtr = PX_get_field(pxdoc, i)
                    table.Columns.Add(Decode(Runtime.InteropServices.Marshal.ReadIntPtr(field), encoding), ColumnType(Runtime.InteropServices.Marshal.ReadByte(field, IntPtr.Size)))
                Next
                For recno As Integer = 0 To PX_get_num_records(pxdoc) - 1
                    Dim values As IntPtr = PX_retrieve_record(pxdoc, recno)
                    Dim row As DataRow = table.NewRow()
                    For i As Integer = 0 To table.Columns.Count - 1
                        ' pxval_t: isnull, type, then the value at offset 8: a long, a double or a string pointer.
                        Dim value As IntPtr = Runtime.InteropServices.Marshal.ReadIntPtr(values, i * IntPtr.Size)
                        Dim isNull As Boolean = Runtime.InteropServices.Marshal.ReadByte(value) <> 0
                        Dim columnType As Type = table.Columns(i).DataType
                        If columnType Is GetType(String) Then
                            If Not isNull Then row(i) = Decode(Runtime.InteropServices.Marshal.ReadIntPtr(value, 8), encoding)
                            free(Runtime.InteropServices.Marshal.ReadIntPtr(value, 8))
                        ElseIf columnType Is GetType(Double) Then
                            If Not isNull Then row(i) = BitConverter.Int64BitsToDouble(Runtime.InteropServices.Marshal.ReadInt64(value, 8))
                        ElseIf columnType IsNot GetType(Object) Then
                            If Not isNull Then row(i) = Runtime.InteropServices.Marshal.ReadInt64(value, 8)
                        End If
                        free(value)
                    Next
                    free(values)
                    table.Rows.Add(row)
                Next
                Return table
            Finally
                PX_close(pxdoc)
                PX_delete(pxdoc)
            End Try
        End Function

        Private Function Decode(ByVal text As IntPtr, ByVal encoding As Global.System.Text.Encoding) As String
            Dim length As Integer = 0
            Do While Runtime.InteropServices.Marshal.ReadByte(text, length) <> 0
                length += 1
            Loop
            Dim bytes(length - 1) As Byte
            Runtime.InteropServices.Marshal.Copy(text, bytes, 0, length)
            Return encoding.GetString(bytes)
        End Function

    End Module

End Namespace
