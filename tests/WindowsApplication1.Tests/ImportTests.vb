Imports System.IO

''' <summary>
''' Each test starts from a fresh copy of the empty Base.mdb, since xUnit builds a new instance per
''' test and BaseMdbTest copies the file in its constructor. It then writes Paradox tables into a
''' new installation's Dati folder, runs Avvia while Prompts answers the message boxes, and reads
''' the result back with Sql.
''' </summary>
Public Class ImportTests
    Inherits BaseMdbTest

    <Fact>
    Public Sub Avvia_ImportsCustomersSuppliersTechniciansAndItemsWithTheirValues()
        Dim program As String = NewInstallation()
        ' The file names differ in case (CLIENTI.DB, fornitori.db, Articoli.db), and all four are
        ' still found because the table lookup ignores case.
        Dim dati As String = Path.Combine(Path.GetDirectoryName(program), "Dati")
        ' AutTratDati is 1, 0 and blank in these three rows, and the Clienti check expects them
        ' back as True, False and empty.
        WriteTable(Path.Combine(dati, "CLIENTI.DB"), Anagrafica,
            New Object() {"C001", "Rossi Srl", "Via Roma 1", "47121", "Forlì", "FC", "Italia", "RSSMRA80A01D704X", "01234567890", "0543 111", "333 111", "0543 112", "info@rossi.it", "www.rossi.it", "Banca Uno", "IT60X0542811101000000123456", "BPMOIT22", "Buon cliente", 1S},
            New Object() {"C002", "Bianchi", Nothing, Nothing, "Cantù", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0S},
            New Object() {"C003", "Verdi", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
        WriteTable(Path.Combine(dati, "fornitori.db"), Anagrafica,
            New Object() {"F001", "Idro Spa", "Via Po 2", "10121", "Torino", "TO", "Italia", Nothing, "09876543210", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1S},
            New Object() {"F002", "Tubi Snc", Nothing, Nothing, "Bra", "CN", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Consegne il lunedì", Nothing})
        WriteTable(Path.Combine(dati, "tecnici.db"), Tecnici,
            New Object() {"T01", "Mario Neri", "Via Po 3", "10122", "Torino", "TO", "Italia", Nothing, Nothing, "011 1", "347 1", Nothing, "mario@neri.it"},
            New Object() {"T02", "Luca Blu", Nothing, Nothing, "Asti", "AT", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
        WriteTable(Path.Combine(dati, "Articoli.db"), Articoli,
            New Object() {"A1", "8001234567890", "Rubinetto", "pz", 1234.5, "Cromato"},
            New Object() {"A2", Nothing, "Tubo rame", "m", 3.0, Nothing})

        Using form As New WindowsApplication1.Form1(), prompts As New Prompts()
            form.Show()
            form.TextBox1.Text = program
            form.Button2.PerformClick()
            ' The completion message is the only box, since no code here clashes with Base.mdb.
            Assert.Equal({"Operazione completata."}, prompts.Texts)
        End Using

        ' The expected order is Base.mdb's, not the source's: telefono, cellulare and fax land as
        ' Telefono 0543 111, Fax 0543 112 and Cellulare 333 111. CCIAA and Registro IVA have no
        ' source field and stay empty, and Forlì comes back intact from code page 850.
        Assert.Equal({"C001|Rossi Srl|Via Roma 1|47121|Forlì|FC|Italia|0543 111|0543 112|333 111|info@rossi.it|www.rossi.it|True|RSSMRA80A01D704X|01234567890|Banca Uno|IT60X0542811101000000123456|BPMOIT22|||Buon cliente",
                      "C002|Bianchi|||Cantù||||||||False||||||||",
                      "C003|Verdi|||||||||||||||||||"},
                     Sql("SELECT Codice, [Ragione sociale], Indirizzo, CAP, Citta, Provincia, Nazione, Telefono, Fax, Cellulare, Email, Web, AutDatiPers, [Codice fiscale], [Partita IVA], Banca, [Codice IBAN], [Codice BIC], CCIAA, [Registro IVA], Note FROM Clienti ORDER BY ID"))
        Assert.Equal({"F001|Idro Spa|Torino|09876543210|True|", "F002|Tubi Snc|Bra|||Consegne il lunedì"},
                     Sql("SELECT Codice, [Ragione sociale], Citta, [Partita IVA], AutDatiPers, Note FROM Fornitori ORDER BY ID"))
        ' Tecnici has no web, banca or AutTratDati field, so Web, Banca and AutDatiPers stay
        ' empty.
        Assert.Equal({"T01|Mario Neri|Torino|011 1|347 1|mario@neri.it|||", "T02|Luca Blu|Asti||||||"},
                     Sql("SELECT Codice, [Ragione sociale], Citta, Telefono, Cellulare, Email, Web, Banca, AutDatiPers FROM Collaboratori ORDER BY ID"))
        ' Valore reads back as text in the current culture's "#,0.00" form: 1234.5 gives
        ' "1,234.50" under en-US, and 3.0 gives "3.00".
        Assert.Equal({"A1|8001234567890|Rubinetto|pz|" & Format(1234.5, "#,0.00") & "|Cromato", "A2||Tubo rame|m|" & Format(3.0, "#,0.00") & "|"},
                     Sql("SELECT Codice, [Codice a barre], Descrizione, [Unita di misura], Valore, Note FROM AArticoli ORDER BY ID"))
    End Sub

    ''' <summary>
    ''' The exact question the program shows for a refused code, compared word for word with
    ''' Prompts.Texts.
    ''' </summary>
    Private Shared Function Prompt(ByVal codice As String) As String
        Return "Il codice '" & codice & "' è già presente e non può essere importato. Continuare?"
    End Function

    ''' <summary>
    ''' A 19-field Anagrafica row with only codice, nome ("Nome " &amp; codice) and AutTratDati 1,
    ''' which Take(13) trims to the 13 Tecnici fields.
    ''' </summary>
    Private Shared Function Soggetto(ByVal codice As String) As Object()
        Return New Object() {codice, "Nome " & codice, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1S}
    End Function

    ''' <summary>
    ''' PerformClick runs the whole import on this thread, and each message box it raises runs its
    ''' own loop, where the Prompts timer answers it.
    ''' </summary>
    Private Shared Sub Avvia(ByVal program As String, ByVal prompts As Prompts)
        Using form As New WindowsApplication1.Form1()
            form.Show()
            form.TextBox1.Text = program
            form.Button2.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Avvia_ARefusedCodeIsNamedAndYesGoesOnWithTheNextRows()
        ' X01 exists only in Base.mdb, while F0, T0 and A0 also appear in the source tables, so
        ' each of those rows will be refused.
        Sql("INSERT INTO Clienti (Codice) VALUES (?)", "X01")
        Sql("INSERT INTO Fornitori (Codice) VALUES (?)", "F0")
        Sql("INSERT INTO Collaboratori (Codice) VALUES (?)", "T0")
        Sql("INSERT INTO AArticoli (Codice) VALUES (?)", "A0")
        Dim program As String = NewInstallation()
        Dim dati As String = Path.Combine(Path.GetDirectoryName(program), "Dati")
        ' C002 appears twice, and the second copy clashes with the first one just imported, so
        ' codes are checked against rows of the same run too.
        WriteTable(Path.Combine(dati, "clienti.db"), Anagrafica, Soggetto("C001"), Soggetto("C002"), Soggetto("C002"), Soggetto("C003"))
        WriteTable(Path.Combine(dati, "fornitori.db"), Anagrafica, Soggetto("F1"), Soggetto("F0"), Soggetto("F2"))
        WriteTable(Path.Combine(dati, "tecnici.db"), Tecnici, Soggetto("T1").Take(13).ToArray(), Soggetto("T0").Take(13).ToArray(), Soggetto("T2").Take(13).ToArray())
        WriteTable(Path.Combine(dati, "articoli.db"), Articoli, New Object() {"A1", Nothing, "Uno", Nothing, 1.0, Nothing}, New Object() {"A0", Nothing, "Zero", Nothing, 2.0, Nothing}, New Object() {"A2", Nothing, "Due", Nothing, 3.0, Nothing})

        ' One Yes for each of the four refusals, in the order C002, F0, T0, A0, then OK for the
        ' completion message.
        Using prompts As New Prompts("Yes", "Yes", "Yes", "Yes", "OK")
            Avvia(program, prompts)
            Assert.Equal({Prompt("C002"), Prompt("F0"), Prompt("T0"), Prompt("A0"), "Operazione completata."}, prompts.Texts)
        End Using
        ' Refused rows add and change nothing: X01 keeps its empty name, only one C002 is kept,
        ' and A0 keeps its empty Descrizione rather than "Zero".
        Assert.Equal({"X01|", "C001|Nome C001", "C002|Nome C002", "C003|Nome C003"}, Sql("SELECT Codice, [Ragione sociale] FROM Clienti ORDER BY ID"))
        Assert.Equal({"F0", "F1", "F2"}, Sql("SELECT Codice FROM Fornitori ORDER BY ID"))
        Assert.Equal({"T0", "T1", "T2"}, Sql("SELECT Codice FROM Collaboratori ORDER BY ID"))
        Assert.Equal({"A0|", "A1|Uno", "A2|Due"}, Sql("SELECT Codice, Descrizione FROM AArticoli ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub Avvia_NoStopsTheImportAndKeepsTheRowsSaved()
        Dim program As String = NewInstallation()
        Dim dati As String = Path.Combine(Path.GetDirectoryName(program), "Dati")
        ' The second C001 raises the only question. No ends the import there, so neither C002 nor
        ' fornitori.db is imported, yet the first C001 stays saved.
        WriteTable(Path.Combine(dati, "clienti.db"), Anagrafica, Soggetto("C001"), Soggetto("C001"), Soggetto("C002"))
        WriteTable(Path.Combine(dati, "fornitori.db"), Anagrafica, Soggetto("F1"))

        Using prompts As New Prompts("No")
            Avvia(program, prompts)
            Assert.Equal({Prompt("C001")}, prompts.Texts)
        End Using
        Assert.Equal({"C001"}, Sql("SELECT Codice FROM Clienti"))
        Assert.Empty(Sql("SELECT Codice FROM Fornitori"))
    End Sub

    <Fact>
    Public Sub Avvia_APathThatIsNotIdraulicoExeFailsToOpenAndImportsNothing()
        Dim program As String = NewInstallation()
        ' Dati and a valid clienti.db sit beside the chosen file, so only its name (Altro.exe
        ' rather than Idraulico.exe) or an empty path is expected to make Avvia throw.
        WriteTable(Path.Combine(Path.GetDirectoryName(program), "Dati", "clienti.db"), Anagrafica, Soggetto("C001"))
        Dim other As String = Path.Combine(Path.GetDirectoryName(program), "Altro.exe")
        File.WriteAllText(other, "")

        For Each chosen As String In {other, ""}
            Using prompts As New Prompts()
                ' Any exception type passes, but no message box may appear, and after both tries
                ' Clienti must still be empty.
                Assert.ThrowsAny(Of Exception)(Sub() Avvia(chosen, prompts))
                Assert.Empty(prompts.Texts)
            End Using
        Next
        Assert.Empty(Sql("SELECT Codice FROM Clienti"))
    End Sub
End Class
