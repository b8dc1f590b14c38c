''' <summary>
''' The proposal job: PDF or DAT to DAT, EMP, PNG and DXF, as Button8 runs it.
''' </summary>
Public Class PropostaTests

    Private ReadOnly Cartella As String = NuovaCartella()
    Private ReadOnly Punti() As String = Estratto.Skip(1).Take(6).ToArray()
    Private ReadOnly Particelle() As String = Estratto.Skip(11).Take(2).ToArray()
    Private ReadOnly Libretto() As String = {Estratto(0), "1|LIBRETTO|"}
    ' The points, one that the proposal doesn't name, and the proposal.
    Private ReadOnly Aggiornamento() As String = {"6|ESTRATTO DI MAPPA|"}.Concat(Punti).Concat({"8|999|1800.00|1000.00|0|", "6|ESTRATTO DI MAPPA AGGIORNATO|"}).Concat(Particelle).ToArray()
    ' The EMP of that proposal on GEOM.ROSSI MARIO's extract.
    Private ReadOnly EMPAtteso() As String = {"0|AUTOALLESTITO|0|A161|00030|72,102|0|0|0|0|"}.Concat(Punti).Concat(Particelle).Concat({Estratto.Last()}).ToArray()
    Private Messaggi As List(Of String)

    Public Sub New()
        ' Pregeo's folder of extracts: another's extract, then GEOM.ROSSI MARIO's.
        DrivePregeoProg = NuovaCartella()
        Dim Estratti As String = Path.Combine(DrivePregeoProg, "pregeo", "estratti")
        Directory.CreateDirectory(Estratti)
        ScriviEstratto(Estratti, "A000_00001", {"0|ALTRO|0|A000|00001|1|0|0|0|0|", "9|INQUADRAMENTO|10.00|10.00|1.0|"}, 20, 20)
        ScriviEstratto(Estratti, "A161_00030", Estratto, 400, 300)
        Logato = 1
    End Sub

    ' A proposal as Pregeo's PDF tags it, from ProfDitta; Proposta leaves out the tag 2000.
    Private Function Pdf(ProfDitta As String, Optional Proposta As Boolean = True) As String
        Return "%PDF-1.4" & vbCrLf & "[TAG1000]|" & Join(Libretto, "<nr>") & "[/TAG1000]" & vbCrLf &
            If(Proposta, "[TAG2000]|" & Join(Aggiornamento, "<nr>") & "[/TAG2000]" & vbCrLf, "") &
            "[TAG3000]|P0001|2026|" & ProfDitta & "|[/TAG3000]" & vbCrLf & "%%EOF"
    End Function

    ' Writes the file P.<Estensione>, runs the job on it as Button8 does, answering Yes to the
    ' question holding Domanda, and returns the path of P without extension.
    Private Function Esplodi(Estensione As String, Testo As String, Optional Domanda As String = Nothing) As String
        Comando = Path.Combine(Cartella, "P." & Estensione)
        File.WriteAllText(Comando, Testo)
        Using Risposta As New Risposte(Domanda)
            EsplodiModulistica()
            Messaggi = Risposta.Testi
        End Using
        Return Path.Combine(Cartella, "P")
    End Function

    <Fact>
    Public Sub PropostaPDFInDXF()
        Dim P As String = Esplodi("PDF", Pdf("GEOM.ROSSI MARIO"))

        Assert.Equal(Join(Libretto, vbCrLf) & vbCrLf & Join(Aggiornamento, vbCrLf) & vbCrLf, File.ReadAllText(P & ".DAT"))
        Assert.Equal(EMPAtteso, File.ReadAllLines(P & ".EMP"))
        Assert.Equal(File.ReadAllBytes(Path.Combine(DrivePregeoProg, "pregeo", "estratti", "A161_00030.PNG")), File.ReadAllBytes(P & ".PNG"))
        Dim Dxf = LeggiDXF(P & ".DXF")
        Assert.Single(Entita(Dxf, "LWPOLYLINE", "72"))
        Assert.Single(Entita(Dxf, "LWPOLYLINE", "102+"))
    End Sub

    <Fact>
    Public Sub UnUtenteNonRegistratoHaLaPropostaSenzaDXF()
        Logato = 0
        For Volta = 1 To 2
            Dim P As String = Esplodi("PDF", Pdf("GEOM.ROSSI MARIO"))

            Assert.Equal("Comando Attivo solo per Utenti Registrati!", Messaggi.Last())
            Assert.True(File.Exists(P & ".DAT") And File.Exists(P & ".PNG"))
            Assert.False(File.Exists(P & ".DXF"))
            ' The second proposal's EMP holds none of the first's lines.
            Assert.Equal(EMPAtteso, File.ReadAllLines(P & ".EMP"))
            File.Delete(P & ".DAT") : File.Delete(P & ".EMP") : File.Delete(P & ".PNG")
        Next
    End Sub

    <Fact>
    Public Sub SenzaEstrattoNonAssociatoOSenzaLaSuaImmagineLImmagineEQuellaVuota()
        ' An extract found with no image beside it, then no extract at all.
        ScriviRighe(Path.Combine(DrivePregeoProg, "pregeo", "estratti", "B222_00041.EMP"), {"0|GEOM.BIANCHI LUCA|0|B222|00041|5|0|0|0|0|"})
        For Each ProfDitta In {"GEOM.BIANCHI LUCA", "NESSUNO"}
            Dim P As String = Esplodi("PDF", Pdf(ProfDitta))

            Assert.Equal(ProfDitta = "NESSUNO", Messaggi.Exists(Function(M) M.Contains("Vuoi Associare un altro Estratto?")))
            Using Immagine As New Bitmap(P & ".PNG")
                Assert.Equal(Finestra.PictureBox5.Image.Size, Immagine.Size)
            End Using
            Assert.Equal("8|999|1800.00|1000.00|0|", File.ReadAllLines(P & ".EMP").Last())
            Assert.True(File.Exists(P & ".DXF"))
            File.Delete(P & ".PNG") : File.Delete(P & ".DXF")
        Next
    End Sub

    <Fact>
    Public Sub SenzaEstrattoSiAssociaQuelloScelto()
        Dim Altrove As String = NuovaCartella()
        Dim Scelto As String = ScriviEstratto(Altrove, "B", Estratto.Take(Estratto.Length - 1).Concat({"9|INQUADRAMENTO|3000.00|2000.00|1.0|"}), 50, 40)
        Dim P As String
        Environment.SetEnvironmentVariable("OK_ESTRATTO", Path.ChangeExtension(Scelto, "EMP"))
        Try
            P = Esplodi("PDF", Pdf("NESSUNO"), "Associare")
        Finally
            Environment.SetEnvironmentVariable("OK_ESTRATTO", Nothing)
        End Try

        Assert.Equal(File.ReadAllBytes(Scelto), File.ReadAllBytes(P & ".PNG"))
        Assert.Equal("9|INQUADRAMENTO|3000.00|2000.00|1.0|", File.ReadAllLines(P & ".EMP").Last())
        Assert.True(File.Exists(P & ".DXF"))
    End Sub

    <Fact>
    Public Sub PDFSenzaPropostaSiApreIlLibretto()
        Dim Provvisorio As String = Path.Combine(CartellaOK_Geo, "provviso.txt")
        File.Delete(Provvisorio)
        ' A proposal read from an earlier file.
        Proposta = Join(Particelle, vbCrLf)
        Dim P As String = Esplodi("PDF", Pdf("GEOM.ROSSI MARIO", False), "Editare")

        Assert.Contains(Messaggi, Function(M) M.StartsWith("Proposta non trovata!"))
        Assert.Equal(Join(Libretto, vbCrLf) & vbCrLf, File.ReadAllText(Provvisorio))
        Assert.False(File.Exists(P & ".EMP"))
    End Sub

    <Fact>
    Public Sub LibrettoDATConEstrattoDiMappa()
        ' A proposal before it found its extract; the booklet still asks for one.
        Esplodi("PDF", Pdf("GEOM.ROSSI MARIO"))
        Dim P As String = Esplodi("DAT", Join(Libretto.Concat(Aggiornamento).ToArray(), vbCrLf) & vbCrLf)

        Assert.Contains(Messaggi, Function(M) M.Contains("Vuoi Associare un altro Estratto?"))
        Assert.Equal({"0|AUTOALLESTITO|0|A161|00030|72,102|0|0|0|0|"}.Concat(Punti).Concat(Particelle).Concat({"8|999|1800.00|1000.00|0|"}), File.ReadAllLines(P & ".EMP"))
        Assert.True(File.Exists(P & ".DXF"))
    End Sub

    <Fact>
    Public Sub LibrettoDATSenzaEstrattoDiMappa()
        Dim P As String = Esplodi("DAT", Join(Libretto.Concat(Punti).ToArray(), vbCrLf) & vbCrLf)

        Assert.Equal({"Proposta non trovata!" & vbCrLf & "Vuoi Editare il Libretto delle Misure?"}, Messaggi)
        Assert.False(File.Exists(P & ".EMP"))
    End Sub

End Class
