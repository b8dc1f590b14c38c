''' <summary>
''' The window, and the extract job: EMP and PNG to DXF, as Button6 runs it.
''' </summary>
Public Class EstrattoTests

    ' Runs EMPtoDXF on the image, as Button6 does; returns the texts of the message boxes.
    Private Function Converti(Immagine As String) As List(Of String)
        ' Risposte is built without Domanda, so every message box shown during the conversion is
        ' answered No; its texts are returned after Dispose, since Dispose only stops the timer.
        Using Messaggi As New Risposte()
            ' EMPtoDXF reads the image path from the shared Comando and takes nothing as an
            ' argument, so this must be set before each call.
            Comando = Immagine
            Finestra.EMPtoDXF()
            Return Messaggi.Testi
        End Using
    End Function

    <Fact>
    Public Sub LaFinestraSiApre()
        ' DoEvents lets the shown window finish loading before the checks read Visible and the
        ' images.
        Finestra.Show()
        Application.DoEvents()

        Assert.True(Finestra.Visible)
        Assert.Equal("da Estratto ZIP / EMP a DXF", Finestra.Button6.Text)
        Assert.NotNull(Finestra.Icon)
        Assert.NotNull(Finestra.PictureBox5.Image)
        Assert.NotNull(Finestra.ToolStripButton5.Image)
    End Sub

    <Fact>
    Public Sub EstrattoInDXF()
        Dim Immagine As String = ScriviEstratto(NuovaCartella(), "A161_00030", Estratto, 400, 300)
        ' Logato is shared module state, so each test sets it; with 0 the job only shows the
        ' registration message.
        Logato = 1
        Converti(Immagine)

        ' The DXF is written beside the image, with the same name.
        Dim Dxf = LeggiDXF(Path.ChangeExtension(Immagine, "DXF"))
        Dim Layer = NomiLayer(Dxf)
        ' No layer name appears twice in the LAYER table.
        Assert.Equal(Layer.Distinct().Count(), Layer.Count)
        Assert.Subset(New HashSet(Of String)(Layer), New HashSet(Of String) From {"0", "INQUADRAMENTO", "ESTRATTO", "ESTRATTO_PF", "ESTRATTO_NP", "ESTRATTO_DD", "ESTRATTO_MI", "ESTRATTO_L", "72", "102+"})

        ' The frame, then the "+" parcels, then the others, each with its own vertices.
        Dim Poligoni = Entita(Dxf, "LWPOLYLINE")
        ' The frame comes from the framing record and the image size: 400 × 0.5 = 200 east from
        ' 1000, and 300 × 0.5 = 150 south from 2000, which gives x 1000 to 1200 and y 2000 to
        ' 1850.
        Assert.Equal({"INQUADRAMENTO", "102+", "72", "ESTRATTO_L"}, Poligoni.Select(Function(G) Valore(G, "8")))
        Assert.Equal("1000,2000 1200,2000 1200,1850 1000,1850 1000,2000", Vertici(Poligoni(0)))
        ' DXF x is the extract's second coordinate and y its first: point 102 at 1950,1100 becomes
        ' 1100,1950.
        Assert.Equal("1100,1950 1150,1950 1150,1900 1100,1900", Vertici(Poligoni(1)))
        Assert.Equal("1050,1950 1100,1950 1100,1900 1050,1900", Vertici(Poligoni(2)))
        ' Code 90 counts four vertices: parcels don't repeat their first vertex, while the frame
        ' does.
        Assert.Equal("4", Valore(Poligoni(2), "90"))
        Assert.Equal("1020,1870 1180,1870", Vertici(Poligoni(3)))

        ' The image: lower-left corner, pixel vectors at scale 0.5, size in pixels.
        Assert.Equal("1000,1850 0.5,0 0,0.5 400,300", Vertici(Entita(Dxf, "IMAGE", "ESTRATTO").Single()))
        Assert.Equal(Immagine, Valore(Entita(Dxf, "IMAGEDEF").Single(), "1"))

        Dim Etichette = Entita(Dxf, "TEXT").Select(Function(G) Valore(G, "8") & ":" & Valore(G, "1") & "@" & Vertici(G)).ToList()
        ' A parcel's label sits one unit left of and below its record's centre, so 1925,1075 gives
        ' 1074,1924.
        Assert.Contains("72:72@1074,1924", Etichette)
        Assert.Contains("ESTRATTO:101@1050,1950", Etichette)
        Assert.Contains("ESTRATTO_PF:PF01/0030/A161@1075,1850", Etichette)
        ' The PF's description goes two units below its point, at 1848 against 1850.
        Assert.Contains("ESTRATTO_DD:FONTANA@1075,1848", Etichette)
        Assert.Contains("ESTRATTO_NP:%1@1075,1925", Etichette)
        Assert.Contains("ESTRATTO_L:L1@1020,1870", Etichette)
        ' Each of the ten point records of the extract gives one POINT.
        Assert.Equal(10, Entita(Dxf, "POINT").Count)
        ' The DISTANZA record between 101 and 103 becomes one line joining their positions.
        Assert.Equal("1050,1950 1100,1900", Vertici(Entita(Dxf, "LINE", "ESTRATTO_MI").Single()))

        Assert.DoesNotContain(File.ReadAllLines(Path.ChangeExtension(Immagine, "DXF")), Function(Riga) Riga.StartsWith("'"))
    End Sub

    <Fact>
    Public Sub LImmagineConEstensioneMinuscolaResta()
        Dim Immagine As String = ScriviEstratto(NuovaCartella(), "X", Estratto, 40, 30)
        Dim Minuscola As String = Path.ChangeExtension(Immagine, "png")
        ' Only the case of the image's extension changes.
        File.Move(Immagine, Minuscola)
        Logato = 1
        Converti(Minuscola)

        Assert.True(File.Exists(Path.ChangeExtension(Immagine, "DXF")))
        Using Bmp As New Bitmap(Minuscola)
            Assert.Equal(40, Bmp.Width)
        End Using
    End Sub

    <Fact>
    Public Sub UnUtenteNonRegistratoNonAvraIlDXF()
        Dim Immagine As String = ScriviEstratto(NuovaCartella(), "X", Estratto, 40, 30)
        Logato = 0

        ' An unregistered user gets only this message and no DXF.
        Assert.Equal({"Comando Attivo solo per Utenti Registrati!"}, Converti(Immagine))
        Assert.False(File.Exists(Path.ChangeExtension(Immagine, "DXF")))
    End Sub

    <Fact>
    Public Sub SenzaEMPNonCeDXF()
        Dim Immagine As String = ScriviEstratto(NuovaCartella(), "X", Estratto, 40, 30)
        File.Delete(Path.ChangeExtension(Immagine, "EMP"))
        Logato = 1

        ' Without the EMP, the single message names the missing file.
        Assert.Contains("NON esiste", Converti(Immagine).Single())
        Assert.False(File.Exists(Path.ChangeExtension(Immagine, "DXF")))
    End Sub

    <Fact>
    Public Sub SenzaInquadramentoIlQuadroStaSullOrigine()
        ' Without the last record, the framing one, the frame starts at the origin at scale 1 and
        ' extends 40 east and 20 south, down to y -20.
        Dim Immagine As String = ScriviEstratto(NuovaCartella(), "X", Estratto.Take(Estratto.Length - 1), 40, 20)
        Logato = 1

        Assert.StartsWith("INQUADRAMENTO ASSENTE", Converti(Immagine)(0))
        Dim Dxf = LeggiDXF(Path.ChangeExtension(Immagine, "DXF"))
        Assert.Equal("0,0 40,0 40,-20 0,-20 0,0", Vertici(Entita(Dxf, "LWPOLYLINE", "INQUADRAMENTO").Single()))
        Assert.Equal("0,-20 1,0 0,1 40,20", Vertici(Entita(Dxf, "IMAGE").Single()))
    End Sub

    <Fact>
    Public Sub LaPlanimetriaHaSoloIPoligoni()
        Dim Cartella As String = NuovaCartella()
        ' Only the header changes, to PLANIMETRIA; the rest of the extract stays.
        Dim Planimetria As String = ScriviEstratto(Cartella, "P", {"0|PLANIMETRIA|"}.Concat(Estratto.Skip(1)), 40, 30)
        Logato = 1
        ' A drawing made before leaves none of its layers in the next.
        Converti(ScriviEstratto(Cartella, "X", Estratto, 40, 30))
        Converti(Planimetria)

        Dim Dxf = LeggiDXF(Path.ChangeExtension(Planimetria, "DXF"))
        Assert.Equal({"0", "INQUADRAMENTO", "PLANIMETRIA", "DOCFA_POLIGONI"}, NomiLayer(Dxf))
        ' The three polygons are the two parcels and the line L.
        Assert.Equal(3, Entita(Dxf, "LWPOLYLINE", "DOCFA_POLIGONI").Count)
        Assert.Equal({"72", "102+", "ESTRATTO_L"}, Entita(Dxf, "TEXT").Select(Function(G) Valore(G, "1")))
        Assert.Empty(Entita(Dxf, "POINT"))
        Assert.Single(Entita(Dxf, "IMAGE", "PLANIMETRIA"))
    End Sub

    <Fact>
    Public Sub IPuntiELeLineeDelDXC()
        Dim Immagine As String = ScriviEstratto(NuovaCartella(), "X", Estratto, 40, 30)
        ' A DXC P record gives a name, north, east, height and layer; an L record gives two points
        ' with heights, then a layer.
        ScriviRighe(Path.ChangeExtension(Immagine, "DXC"), {"P|A1,1960.00,1060.00,5.50,RILIEVO", "L|A1,1960.00,1060.00,0,1970.00,1070.00,0,RILIEVO_L"})
        Logato = 1
        Converti(Immagine)

        Dim Dxf = LeggiDXF(Path.ChangeExtension(Immagine, "DXF"))
        Dim Etichetta = Entita(Dxf, "TEXT", "RILIEVO").Single()
        ' The label stays at height 0, while the point takes the DXC's height of 5.5.
        Assert.Equal("A1 1060,1960 0", Valore(Etichetta, "1") & " " & Vertici(Etichetta) & " " & Val(Valore(Etichetta, "30")))
        Dim Punto = Entita(Dxf, "POINT", "RILIEVO").Single()
        Assert.Equal("1060,1960 5.5", Vertici(Punto) & " " & Val(Valore(Punto, "30")))
        Assert.Equal("1060,1960 1070,1970", Vertici(Entita(Dxf, "LINE", "RILIEVO_L").Single()))
        ' The extract's own points have no height, whatever the DXC gave its last point.
        Assert.All(Entita(Dxf, "TEXT").Concat(Entita(Dxf, "POINT")).Where(Function(G) Valore(G, "8").StartsWith("ESTRATTO")), Sub(G) Assert.Equal(0.0, Val(Valore(G, "30"))))
    End Sub

End Class
