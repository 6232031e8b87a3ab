Imports System.IO

Public Class ImportTests
    Inherits BaseMdbTest

    <Fact>
    Public Sub Avvia_ImportsCustomersSuppliersTechniciansAndItemsWithTheirValues()
        Dim program As String = NewInstallation()
        Dim dati As String = Path.Combine(Path.GetDirectoryName(program), "Dati")
        WriteTable(Path.Combine(dati, "CLIENTI.DB"), Anagrafica,
            New Object() {"C001", "Rossi Srl", "Via Roma 1", "47121", "Forlì", "FC", "Italia", "RSSMRA80A01D704X", "01234567890", "0543 111", "333 111", "0543 112", "info@rossi.it", "www.rossi.it", "Banca Uno", "IT60X0542811101000000123456", "BPMOIT22", "Buon cliente", 1S},
            New Object() {"C002", "Bianchi", Nothing, Nothing, "Cantù", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0S},
            New Object() {"C003", "Verdi", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1S})
        WriteTable(Path.Combine(dati, "fornitori.db"), Anagrafica,
            New Object() {"F001", "Idro Spa", "Via Po 2", "10121", "Torino", "TO", "Italia", Nothing, "09876543210", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1S},
            New Object() {"F002", "Tubi Snc", Nothing, Nothing, "Bra", "CN", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Consegne il lunedì", 1S})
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
            Assert.Equal({"Operazione completata."}, prompts.Texts)
        End Using

        Assert.Equal({"C001|Rossi Srl|Via Roma 1|47121|Forlì|FC|Italia|0543 111|0543 112|333 111|info@rossi.it|www.rossi.it|True|RSSMRA80A01D704X|01234567890|Banca Uno|IT60X0542811101000000123456|BPMOIT22|||Buon cliente",
                      "C002|Bianchi|||Cantù||||||||False||||||||",
                      "C003|Verdi|||||||||||True||||||||"},
                     Query("SELECT Codice, [Ragione sociale], Indirizzo, CAP, Citta, Provincia, Nazione, Telefono, Fax, Cellulare, Email, Web, AutDatiPers, [Codice fiscale], [Partita IVA], Banca, [Codice IBAN], [Codice BIC], CCIAA, [Registro IVA], Note FROM Clienti ORDER BY ID"))
        Assert.Equal({"F001|Idro Spa|Torino|09876543210|True|", "F002|Tubi Snc|Bra||True|Consegne il lunedì"},
                     Query("SELECT Codice, [Ragione sociale], Citta, [Partita IVA], AutDatiPers, Note FROM Fornitori ORDER BY ID"))
        Assert.Equal({"T01|Mario Neri|Torino|011 1|347 1|mario@neri.it|||", "T02|Luca Blu|Asti||||||"},
                     Query("SELECT Codice, [Ragione sociale], Citta, Telefono, Cellulare, Email, Web, Banca, AutDatiPers FROM Collaboratori ORDER BY ID"))
        Assert.Equal({"A1|8001234567890|Rubinetto|pz|1,234.50|Cromato", "A2||Tubo rame|m|3.00|"},
                     Query("SELECT Codice, [Codice a barre], Descrizione, [Unita di misura], Valore, Note FROM AArticoli ORDER BY ID"))
    End Sub
End Class
