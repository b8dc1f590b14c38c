' Converts a map extract text file, plus an optional side file, into a DXF drawing saved beside
' the chosen image. GeneraDXF parses the extract into point, polygon and measure records, then
' calls the Aggiungi writers. Those writers read their input from shared globals such as
' NomeDelLayer, PartX and PartY, and append group-code and value lines to ListaLayer, ListaCase
' and ListaEntita. GeneraDXF then joins three template files from the startup folder around those
' lists, fills in the image frame and the marked placeholders, and writes the result as ASCII.
' EMPtoDXF must run first: it sets Label3, Label4 and TextBox1 and empties ListaLayer, which
' GeneraDXF does not clear.
Imports System
Imports System.IO
Imports System.Text
Imports System.Collections.Generic
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in fixed stages: read the extract and its frame, collect points and polygon records,
    ''' add extra layers and DXC entities, then draw polygons, point texts and symbols, and measure
    ''' lines. Last, it joins the templates and lists, patches the frame and placeholders, and
    ''' saves. It expects TextBox1 to hold the image path, Label3 and Label4 the image size in
    ''' pixels, and ListaLayer to be empty.
    ''' </summary>
    Public Sub GeneraDXF()

        Dim Stringa As String
        Dim KK As Long

        Dim Nord As Double
        Dim RecordLista As String
        Dim Est As Double
        Dim StringaY As String
        Dim w As Long
        Dim K As Long
        Dim i As Long
        Dim x As Long
        Dim Y As Long
        Dim NomeBase As String
        Dim LayerPerModificare As String
        Dim Dato As Object


        ' The method runs only when DXFPERMESSI or Logato is at least 1.
        If DXFPERMESSI < 1 Then
            If Logato < 1 Then
                MsgBox("Comando Attivo solo per Utenti Registrati!")
                Exit Sub
            End If
        End If

        ' From here on DXFPERMESSI is -1, so a later call passes the check above only when Logato
        ' is at least 1.
        DXFPERMESSI = -1

        ' Parallel arrays for up to 20001 type-8 points, each index holding one point's name, X,
        ' Y, description and layer; K counts the filled entries.
        Dim ELEN(20000) As String
        Dim ELEX(20000) As Double
        Dim ELEY(20000) As Double
        Dim ELED(20000) As String

        Dim TIPOLAYER(20000) As String

        Label7.Text = "Attendere. Prego ."
        Refresh()

        Stringa = TextBox1.Text


        Stringa = System.IO.Path.ChangeExtension(Stringa, "EMP")

        ListaElle.Items.Clear()
        Misurate.Items.Clear()


        If File.Exists(Stringa) = False Then
            Label7.Visible = False
            MsgBox("File   " & Stringa & "    NON esiste!")
            Exit Sub
        End If

        Dim Riga() As String

        Dim quadro As String
        quadro = My.Computer.FileSystem.ReadAllText(Stringa)


        Label7.Text = Label7.Text & "."
        Refresh()

        Dim LLL() As String
        ' Text that ends with CRLF splits into a last empty element, which is why the loops over
        ' these arrays stop at UBound - 1.
        LLL = Split(quadro, vbCrLf)

        Label7.Text = Label7.Text & "."
        Refresh()

        Dim PLano As Integer

        ' A first line containing PLANIMETRIA switches mode: no canonical layers, every polygon
        ' goes on DOCFA_POLIGONI, point texts and symbols are not drawn, and ESTRATTO is renamed
        ' in the first two templates.
        If InStr(LLL(0), "PLANIMETRIA") > 0 Then
            PLano = 1
        End If


        ' Emptying TuttiILayer lets AggiungiLayer register each name again for this drawing. The
        ' canonical layers go first, so they keep colour 7 and flags 0 even if a later call asks
        ' for other settings.
        TuttiILayer = ""
        If PLano = 0 Then
            LayerCanonici()
        End If

        ' This is the last real line, before the trailing empty element. Later code reads fields 2
        ' and 3 as the north and east of the image's top-left corner, and field 4 as drawing units
        ' per pixel.
        Stringa = LLL(UBound(LLL) - 1)

        If InStr(Stringa, "INQUADRAMENTO") > 0 Then
            LLL = Split(Stringa, "|")
            Label1.Text = LLL(2)

            Label2.Text = LLL(3)


            TempScalaDXF = Val(LLL(4))
        Else
            Label1.Text = "0"


            Label2.Text = "0"

            TempScalaDXF = 1

            MsgBox("INQUADRAMENTO ASSENTE" & vbCrLf & "E' stato creato un inquadramento sull'origine degli assi.")
        End If

        LLL = Split(quadro, vbCrLf)

        ListBox6.Items.Clear()


        K = 0

        For w = 0 To UBound(LLL) - 1

            ' Val reads only the leading number, so "7|..." gives 7 and "8|..." gives 8, while a
            ' line starting "70|" would give 70 and match neither branch.
            If Val(LLL(w)) = 7 Then
                ListBox6.Items.Add(LLL(w))
            ElseIf Val(LLL(w)) = 8 Then

                Stringa = LLL(w)

                ' Appending three empty fields guarantees that indexes up to 5 exist. For example,
                ' "8|PF1|200|100" becomes seven fields with X 100, Y 200 and an empty Dato(5).
                Dato = Split(Stringa & "|||", "|")


                ELEN(K) = Dato(1)

                ELEX(K) = Val(Dato(3))
                ELEY(K) = Val(Dato(2))

                ' The tests run in this order, so a name containing % is ESTRATTO_NP even if it
                ' starts with PF, and "PF2L" is ESTRATTO_PF rather than ESTRATTO_L. Only PF names
                ' keep a description.
                If InStr(ELEN(K), "%") <> 0 Then
                    TIPOLAYER(K) = "ESTRATTO_NP"
                ElseIf InStr(ELEN(K), "PF") = 1 Then
                    TIPOLAYER(K) = "ESTRATTO_PF"
                    ELED(K) = Dato(5)
                ElseIf InStr(ELEN(K), "L") <> 0 Then
                    TIPOLAYER(K) = "ESTRATTO_L"
                Else
                    TIPOLAYER(K) = "ESTRATTO"
                End If
                K = K + 1
            ElseIf InStr(LLL(w), "6|DISTANZA|") > 0 Then
                Dato = Split(LLL(w), "|")


                Misurate.Items.Add(Dato(2) & " " & Dato(3))
            End If

        Next w

        Label7.Text = Label7.Text & "."
        Refresh()

        ListBox3.Items.Clear()
        Stringa = ""
        RecordLista = ""


        ' Rebuilds polygon records that span several lines: a line starting "7|0|" continues the
        ' record held in RecordLista, and any other line starts a new one.
        For w = 0 To ListBox6.Items.Count - 1
            Stringa = ListBox6.Items(w)


            If Strings.Left(Stringa, 4) = "7|0|" Then
                ' Mid from position 4 with length Len - 7 drops the leading "7|0" and the last
                ' four characters but keeps the leading "|". For example, "7|0|A|B|xyz" becomes
                ' "|A|B", which adds new fields once the record is rejoined.
                Stringa = Mid(Stringa, 4, Len(Stringa) - 7)
                LLL = Split(RecordLista, "|")

                ' The new names land after field UBound-2 for records containing L, or after field
                ' UBound-5 for the rest. Both positions fall inside the span the polygon loop
                ' later reads as vertex names.
                If InStr(Stringa, "L") > 0 Then
                    LLL(UBound(LLL) - 2) = LLL(UBound(LLL) - 2) & Stringa
                Else
                    LLL(UBound(LLL) - 5) = LLL(UBound(LLL) - 5) & Stringa
                End If

                RecordLista = Join(LLL, "|")
            Else

                ' Saves the finished record and starts a new one. The first save stores the empty
                ' initial RecordLista, which the RemoveAt(0) below discards.
                ListBox3.Items.Add(RecordLista)
                RecordLista = Stringa

            End If
        Next w
        ListBox3.Items.Add(RecordLista)
        ListBox3.Items.RemoveAt(0)

        ListaEntita.Items.Clear()
        ListaCase.Items.Clear()


        ' LayerAggiuntivi is a comma list of layer names. Each non-blank entry is added with
        ' colour 3 and flags 4, and in planimetry mode every entry becomes POLIGONI.
        If Trim(LayerAggiuntivi) <> "" Then

            Dato = Split(LayerAggiuntivi, ",")

            For w = 0 To UBound(Dato)
                NomeParticella = Dato(w)

                If Trim(NomeParticella) <> "" Then

                    If PLano = 1 Then
                        NomeParticella = "POLIGONI"
                        NomeDelLayer = NomeParticella
                    Else
                        NomeDelLayer = NomeParticella
                    End If


                    ColoreLayer = "3"
                    BloccatoSiNo = "4"
                    AggiungiLayer()


                End If

            Next w

        End If


        Dim SistemiDiMisura As String = TextBox1.Text

        ' Only the part after the last dot is replaced, so "C:\m\F1.png" becomes "C:\m\F1.DXC".
        Dim DATI = Split(SistemiDiMisura, ".")

        DATI(UBound(DATI)) = "DXC"
        SistemiDiMisura = Join(DATI, ".")

        If File.Exists(SistemiDiMisura) Then

            Dim SDM As String


            SDM = My.Computer.FileSystem.ReadAllText(SistemiDiMisura)
            LLL = Split(SDM, vbCrLf)


            For i = 0 To UBound(LLL) - 1


                Select Case Mid(LLL(i), 1, 2)

                    Case "P|"


                        ' In a P record, the label is Dato(0) after "P|", fields 1 and 2 are Y and
                        ' X, and Dato(4) is the layer. Dato(3) is the height and applies only to
                        ' the point symbol; the text is placed at Z 0.
                        Dato = Split(LLL(i), ",")

                        NomeParticella = Mid(Dato(0), 3)


                        PartX = Val(Dato(2))
                        PartY = Val(Dato(1))
                        PartZ = 0
                        NomeDelLayer = Dato(4)

                        AggiungiNumeriPunti()


                        PartX = Val(Dato(2))
                        PartY = Val(Dato(1))
                        PartZ = Val(Dato(3))
                        NomeDelLayer = Dato(4)

                        AggiungiSimboliPunti()

                    Case "L|"

                        ' Draws a line from (Dato(2), Dato(1)) to (Dato(5), Dato(4)) on layer
                        ' Dato(7). Dato(3) and Dato(6) are not read.
                        Dato = Split(LLL(i), ",")

                        PartX = Val(Dato(2))
                        PartY = Val(Dato(1))
                        Partx2 = Val(Dato(5))
                        Party2 = Val(Dato(4))
                        NomeDelLayer = Dato(7)
                        AggiungiLinee()

                End Select

            Next i
            Label7.Text = Label7.Text & "."
            Refresh()

        End If
        ' Resetting PartZ to 0 puts every later text and point of this method at zero height.
        PartZ = 0

        ListBox6.Items.Clear()

        For w = 0 To ListBox3.Items.Count - 1

            NumeroElenco = 0

            Stringa = ListBox3.Items(w)
            LLL = Split(Stringa, "|")


            x = 2
            ' RT, RP and L records end with one field after the name; the others hold the name at
            ' UBound-3 and end with three fields. Vertices are fields 2 through UBound - x. For
            ' example, "7|X|A|B|C|RT|9" has UBound 6, name RT and vertices A, B and C.
            If LLL(UBound(LLL) - 1) = "RT" Or LLL(UBound(LLL) - 1) = "RP" Or (InStr(Stringa, "L|") > 0) Then
                If InStr(Stringa, "L|") > 0 Then
                    NomeParticella = "ESTRATTO_" & LLL(UBound(LLL) - 1)
                Else
                    NomeParticella = LLL(UBound(LLL) - 1)
                End If
                x = 2
            Else

                NomeParticella = LLL(UBound(LLL) - 3)
                x = 4
            End If

            For Y = 2 To UBound(LLL) - x
                StringaY = LLL(Y)

                ' A linear search takes the first point with this name. Unmatched names are
                ' skipped, so NumeroElenco counts only the vertices found.
                For KK = 0 To K

                    If ELEN(KK) = StringaY Then
                        ElencoNome(NumeroElenco) = ELEN(KK)
                        ElencoX(NumeroElenco) = ELEX(KK)
                        ElencoY(NumeroElenco) = ELEY(KK)
                        NumeroElenco = NumeroElenco + 1

                        Exit For
                    End If

                Next KK

            Next Y
            ' A polygon with no known vertex is not drawn.
            If NumeroElenco = 0 Then Continue For

            NomeDelLayer = NomeParticella

            ' A name containing "+" gets colour 6, flags 4 and lineweight 5, and its outline goes
            ' to ListaCase. The lineweight takes effect only if this call creates the layer,
            ' because AggiungiLayer consumes SpessoreLayer either way.
            If InStr(NomeDelLayer, "+") <> 0 Then
                ColoreLayer = "6"
                BloccatoSiNo = "4"
                SpessoreLayer = "5"
            Else
                ColoreLayer = "3"
                BloccatoSiNo = "4"
            End If


            If PLano = 1 Then
                NomeDelLayer = "DOCFA_POLIGONI"

                LayerPerModificare = NomeDelLayer
            Else
                LayerPerModificare = NomeDelLayer
            End If

            AggiungiLayer()
            NomeDelLayer = LayerPerModificare

            Label7.Text = Label7.Text & "."
            Refresh()

            ' AggiungiPolyLine writes NumeroVerticiPolilinea + 1, which equals NumeroElenco, as
            ' the vertex count. The loop below must write exactly that many 10/20 pairs right
            ' after the header, in the same list; it does so by repeating the "+" test.
            NumeroVerticiPolilinea = NumeroElenco - 1

            AggiungiPolyLine()


            PartX = 0
            PartY = 0

            For KK = 0 To NumeroElenco - 1

                If InStr(NomeParticella, "+") > 0 Then
                    ListaCase.Items.Add("10")
                    ListaCase.Items.Add(Replace(Trim(Format(ElencoX(KK), "######0.0000000000000")), ",", "."))

                    ListaCase.Items.Add("20")
                    ListaCase.Items.Add(Replace(Trim(Format(ElencoY(KK), "######0.0000000000000")), ",", "."))
                Else
                    ListaEntita.Items.Add("10")
                    ListaEntita.Items.Add(Replace(Trim(Format(ElencoX(KK), "######0.0000000000000")), ",", "."))

                    ListaEntita.Items.Add("20")
                    ListaEntita.Items.Add(Replace(Trim(Format(ElencoY(KK), "######0.0000000000000")), ",", "."))
                End If

                PartX = ElencoX(KK) + PartX
                PartY = ElencoY(KK) + PartY
            Next KK

            ' The label goes at the mean of the vertices minus one unit on each axis. For example,
            ' the square (0,0), (10,0), (10,10), (0,10) puts it at (4,4). It goes to ListaEntita
            ' after the vertices, so it never splits a polyline.
            PartX = (PartX / NumeroElenco) - 1
            PartY = (PartY / NumeroElenco) - 1

            AggiungiNomeParticella()


        Next w

        Label7.Text = Label7.Text & "."
        Refresh()

        Label7.Text = Label7.Text & "."
        Refresh()

        Label7.Text = Label7.Text & "."
        Refresh()

        ' Outside planimetry mode, three passes run over the K points: names at each point,
        ' non-blank descriptions two units lower on ESTRATTO_DD, and POINT entities.
        If PLano = 0 Then


            For w = 0 To K - 1

                PartX = ELEX(w)
                PartY = ELEY(w)
                NomeParticella = ELEN(w)
                PartD = ELED(w)
                NomeDelLayer = TIPOLAYER(w)

                AggiungiNumeriPunti()

            Next w

            For w = 0 To K - 1

                PartX = ELEX(w)
                PartY = ELEY(w) - 2
                If Trim(ELED(w)) <> "" Then
                    NomeParticella = ELED(w)
                    NomeDelLayer = "ESTRATTO_DD"

                    AggiungiNumeriPunti()

                End If

            Next w

            For w = 0 To K - 1

                PartX = ELEX(w)
                PartY = ELEY(w)
                PartD = ELED(w)
                NomeDelLayer = TIPOLAYER(w)
                AggiungiSimboliPunti()


            Next w

        End If

        Label7.Text = Label7.Text & "."
        Refresh()


        ' Only adjacent duplicates are removed: "A B", "A B", "C D", "A B" becomes "A B", "C D",
        ' "A B". Walking backwards means RemoveAt never shifts an item not yet visited.
        For w = Misurate.Items.Count - 1 To 1 Step -1

            If Misurate.Items(w) = Misurate.Items(w - 1) Then
                Misurate.Items.RemoveAt(w)
            End If
        Next w

        Label7.Text = Label7.Text & "."
        Refresh()


        NumeroElenco = 0


        For w = 0 To Misurate.Items.Count - 1

            NumeroElenco = 0

            Stringa = Misurate.Items(w)

            LLL = Split(Stringa, " ")

            ' The last matching name wins. NumeroElenco marks the ends found, 1 and 2, and a pair
            ' with an unmatched name is not drawn.
            For x = 0 To K - 1

                If ELEN(x) = LLL(0) Then
                    PartX = ELEX(x)
                    PartY = ELEY(x)
                    NumeroElenco = NumeroElenco Or 1
                End If

            Next x

            For x = 0 To K - 1

                If ELEN(x) = LLL(1) Then
                    Partx2 = ELEX(x)
                    Party2 = ELEY(x)
                    NumeroElenco = NumeroElenco Or 2
                End If
            Next x


            ' An item containing "=" goes on RILIEVO_MI when both tokens contain PF, and on
            ' RILIEVO_SC otherwise. Items without "=" go on ESTRATTO_MI.
            If InStr(Stringa, "=") > 0 Then
                If InStr(LLL(0), "PF") > 0 And InStr(LLL(1), "PF") > 0 Then
                    NomeDelLayer = "RILIEVO_MI"
                Else
                    NomeDelLayer = "RILIEVO_SC"
                End If
            Else
                NomeDelLayer = "ESTRATTO_MI"
            End If
            ' A line is drawn only when both names matched, that is, when bits 1 and 2 are both
            ' set.
            If NumeroElenco = 3 Then AggiungiLinee()

        Next w
        Label7.Text = Label7.Text & "."
        Refresh()


        ListBox1.Items.Clear()
        ' The output order is template 1, the layer records, template 2, ListaCase, ListaEntita,
        ' then template 3. Each template drops its last split element.
        Stringa = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\OK_GeoMappa1.DXF")

        If PLano = 1 Then
            Stringa = Replace(Stringa, "ESTRATTO", "PLANIMETRIA")
        End If

        LLL = Split(Stringa, vbCrLf)

        For w = 0 To UBound(LLL) - 1
            ListBox1.Items.Add(LLL(w))
        Next w

        For w = 0 To ListaLayer.Items.Count - 1
            Stringa = ListaLayer.Items.Item(w)
            ListBox1.Items.Add(Stringa)
        Next w

        Label7.Text = Label7.Text & "."
        Refresh()


        Stringa = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\OK_GeoMappa2.DXF")

        If PLano = 1 Then
            Stringa = Replace(Stringa, "ESTRATTO", "PLANIMETRIA")
        End If

        LLL = Split(Stringa, vbCrLf)

        For w = 0 To UBound(LLL) - 1
            ListBox1.Items.Add(LLL(w))
        Next w

        For w = 0 To ListaCase.Items.Count - 1

            Stringa = ListaCase.Items.Item(w)
            ListBox1.Items.Add(Stringa)
        Next w

        For w = 0 To ListaEntita.Items.Count - 1

            Stringa = ListaEntita.Items.Item(w)
            ListBox1.Items.Add(Stringa)
        Next w


        Stringa = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\OK_GeoMappa3.DXF")
        LLL = Split(Stringa, vbCrLf)


        Label7.Text = Label7.Text & "."
        Refresh()

        For w = 0 To UBound(LLL) - 1
            ListBox1.Items.Add(LLL(w))
        Next w


        Label7.Text = Label7.Text & "."
        Refresh()

        ' Finds the last "INQUADRAMENTO" line that is followed by "100". PLano is reused here to
        ' hold that index.
        For w = 1 To ListBox1.Items.Count - 2

            If ListBox1.Items(w) = "INQUADRAMENTO" And ListBox1.Items(w + 1) = "100" Then
                PLano = w
            End If

        Next w

        Dim MX As Double
        Dim MYY As Double

        MX = Val(Label3.Text)
        MYY = Val(Label4.Text)

        ' The entries at even offsets 10 to 28 receive five X, Y pairs tracing the image frame,
        ' with X = east + pixels × scale and Y = north − pixels × scale. For example, east 1000,
        ' north 2000, 500×400 pixels and scale 0.5 give (1000,2000), (1250,2000), (1250,1800),
        ' (1000,1800), (1000,2000).
        ListBox1.Items.Item(PLano + 10) = Label2.Text
        ListBox1.Items.Item(PLano + 12) = Label1.Text
        ListBox1.Items.Item(PLano + 14) = Replace(Trim(Format(((MX * TempScalaDXF) + Val(Label2.Text)), "######0.000000")), ",", ".")
        ListBox1.Items.Item(PLano + 16) = Label1.Text

        ListBox1.Items.Item(PLano + 18) = Replace(Trim(Format(((MX * TempScalaDXF) + Val(Label2.Text)), "######0.000000")), ",", ".")
        ListBox1.Items.Item(PLano + 20) = Replace(Trim(Format(((-MYY * TempScalaDXF) + Val(Label1.Text)), "######0.000000")), ",", ".")
        ListBox1.Items.Item(PLano + 22) = Label2.Text
        ListBox1.Items.Item(PLano + 24) = Replace(Trim(Format(((-MYY * TempScalaDXF) + Val(Label1.Text)), "######0.000000")), ",", ".")
        ListBox1.Items.Item(PLano + 26) = Label2.Text
        ListBox1.Items.Item(PLano + 28) = Label1.Text


        ' The DXF sits beside the image, whatever the case of its extension.
        NomeBase = System.IO.Path.ChangeExtension(TextBox1.Text, "DXF")


        ' Takes the image name without its folder and cuts it at its first dot, so "C:\m\F1.a.png"
        ' becomes "F1".
        Dato = Split(TextBox1.Text, "\")
        Stringa = Dato(UBound(Dato))
        Riga = Split(Stringa, ".")

        Stringa = Riga(0)


        Dim PuntoW, PuntoE, PuntoS, PuntoN, CentroX, CentroY As Double


        ' Extents and centre of the same frame. With the numbers above, W is 1000, E 1250, N 2000
        ' and S 1800, and the centre is (1125,1900). Est and Nord give the lower-left corner
        ' (1000,1800).
        PuntoW = Val(Label2.Text)
        PuntoN = Val(Label1.Text)

        PuntoE = Val(Label2.Text) + Val(Label3.Text) * TempScalaDXF
        PuntoS = Val(Label1.Text) + Val(Label4.Text) * TempScalaDXF * (-1)

        CentroX = (PuntoW + PuntoE) / 2
        CentroY = (PuntoS + PuntoN) / 2

        Est = Val(Label2.Text)
        Nord = Val(Label1.Text) + Val(Label4.Text) * (-1) * TempScalaDXF


        ' Each template line containing a quoted marker is replaced whole by its value. Format
        ' uses the current culture's decimal separator, so commas are turned into dots. Str always
        ' writes a dot, but puts a leading space before non-negative values.
        For w = 0 To ListBox1.Items.Count - 1


            If InStr(ListBox1.Items(w), "'NOME IMMAGINE") > 0 Then
                ListBox1.Items(w) = Stringa
            End If

            If InStr(ListBox1.Items(w), "'INDIRIZZO IMMAGINE") > 0 Then
                ListBox1.Items(w) = TextBox1.Text
            End If


            If InStr(ListBox1.Items(w), "'EST INSERIMENTO") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(Est, "#######0.000000"), ",", "."))
            End If

            If InStr(ListBox1.Items(w), "'NORD INSERIMENTO") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(Nord, "#######0.000000"), ",", "."))
            End If


            If InStr(ListBox1.Items(w), "'SCALADXF") > 0 Then
                ListBox1.Items(w) = Str(TempScalaDXF)
            End If

            If InStr(ListBox1.Items(w), "'DIMENSIONE X") > 0 Then
                ListBox1.Items(w) = Label3.Text
            End If

            If InStr(ListBox1.Items(w), "'DIMENSIONE Y") > 0 Then
                ListBox1.Items(w) = Label4.Text
            End If


            If InStr(ListBox1.Items(w), "'CENTROX") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(CentroX, "#######0.000000"), ",", "."))
            End If

            If InStr(ListBox1.Items(w), "'CENTROY") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(CentroY, "#######0.000000"), ",", "."))
            End If


            If InStr(ListBox1.Items(w), "'EXTMINX") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(PuntoW, "#######0.000000"), ",", "."))
            End If
            If InStr(ListBox1.Items(w), "'EXTMINY") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(PuntoS, "#######0.000000"), ",", "."))
            End If
            If InStr(ListBox1.Items(w), "'EXTMAXX") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(PuntoE, "#######0.000000"), ",", "."))
            End If
            If InStr(ListBox1.Items(w), "'EXTMAXY") > 0 Then
                ListBox1.Items(w) = Trim(Replace(Format(PuntoN, "#######0.000000"), ",", "."))
            End If

        Next w


        Label7.Text = Label7.Text & "."
        Refresh()

        Dim ESCI As StreamWriter
        ' Overwrites any existing file, in ASCII.
        ESCI = My.Computer.FileSystem.OpenTextFileWriter(NomeBase, False, System.Text.Encoding.ASCII)
        For w = 0 To ListBox1.Items.Count - 1
            ESCI.WriteLine(ListBox1.Items(w))
        Next w
        ESCI.Close()


        Label7.Text = Label7.Text & "."
        Refresh()


        ListBox1.Items.Clear()

        NomeBase = UCase(NomeBase)

        If MsgBox("Creato il file :" & vbCrLf & vbCrLf & NomeBase & vbCrLf & vbCrLf & "Aprire il file DXF?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ListBox1.Visible = True

            ' Any error from Process.Start, such as no program being registered for the file type,
            ' is ignored.
            On Error Resume Next

            Process.Start(NomeBase)
        End If


    End Sub

    ''' <summary>
    ''' Reads the size of the image at Comando, without keeping the file open, and writes its DXF.
    ''' </summary>
    Public Sub EMPtoDXF()
        BitMap = New Bitmap(Comando)
        ' GeneraDXF reads these pixel sizes to build the frame and the extents.
        Label3.Text = BitMap.Width
        Label4.Text = BitMap.Height
        BitMap.Dispose()
        TextBox1.Text = Comando
        ' A drawing holds only its own layers.
        ListaLayer.Items.Clear()
        ' GeneraDXF resets TuttiILayer but not ListaLayer, so this clear must come first;
        ' otherwise layer records from an earlier drawing would be written again.
        GeneraDXF()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        OpenFileDialog1.Filter = "Estratto di mappa (*.EMP)|*.EMP"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The image sits beside the extract, with the same name.
        Comando = System.IO.Path.ChangeExtension(OpenFileDialog1.FileName, "PNG")
        ' GeneraDXF turns this path back to EMP to read the extract, and writes the DXF beside the
        ' PNG.
        EMPtoDXF()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        OpenFileDialog1.Filter = "Proposta di aggiornamento (*.PDF;*.DAT)|*.PDF;*.DAT"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Comando = OpenFileDialog1.FileName
        EsplodiModulistica()
    End Sub

    ' The DXF writers below fill ListaLayer, ListaCase and ListaEntita with one item per DXF line,
    ' group code then value, from the globals of Module1.

    ''' <summary>
    ''' Adds the layer NomeDelLayer to the LAYER table, once a drawing. SpessoreLayer is the
    ''' lineweight of that layer only.
    ''' </summary>
    Public Sub AggiungiLayer()
        ' The lineweight is read and cleared before the duplicate test, so it applies only to this
        ' call, even when the layer already exists and is skipped.
        Dim Spessore As String = Trim(SpessoreLayer)

        SpessoreLayer = ""
        ' Names are stored between bars, as in "|ESTRATTO_NP||ESTRATTO_PF|", so "ESTRATTO" never
        ' matches inside a longer name.
        If InStr(TuttiILayer, "|" & NomeDelLayer & "|") > 0 Then Exit Sub
        TuttiILayer = TuttiILayer & "|" & NomeDelLayer & "|"

        ' In this DXF layer record, code 2 is the name, 70 the flags (4 marks a locked layer), 62
        ' the colour number and 6 the linetype. Code 370 is the lineweight, in hundredths of a
        ' millimetre.
        ListaLayer.Items.AddRange(New Object() {"0", "LAYER", "100", "AcDbSymbolTableRecord", "100", "AcDbLayerTableRecord",
            "2", NomeDelLayer, "70", BloccatoSiNo, "62", ColoreLayer, "6", "CONTINUOUS"})
        If Spessore <> "" Then ListaLayer.Items.AddRange(New Object() {"370", Spessore})
    End Sub

    ''' <summary>
    ''' The layers of points, descriptions and measures. ESTRATTO stands in the first template.
    ''' </summary>
    Public Sub LayerCanonici()
        Dim Nome As Object

        ' These seven layers are unlocked with colour 7, and they are registered before any
        ' others.
        ColoreLayer = "7"
        BloccatoSiNo = "0"
        For Each Nome In Split("ESTRATTO_NP,ESTRATTO_PF,ESTRATTO_L,ESTRATTO_DD,ESTRATTO_MI,RILIEVO_MI,RILIEVO_SC", ",")
            NomeDelLayer = Nome
            AggiungiLayer()
        Next
    End Sub

    Public Sub AggiungiNumeriPunti()
        AggiungiTesto(PartZ)
    End Sub

    Public Sub AggiungiNomeParticella()
        AggiungiTesto(0)
    End Sub

    ''' <summary>
    ''' Writes a TEXT entity of height 1.0 (code 40) whose content is NomeParticella (code 1). Quota
    ''' becomes its Z.
    ''' </summary>
    Private Sub AggiungiTesto(Quota As Double)
        ListaEntita.Items.AddRange(New Object() {"0", "TEXT", "100", "AcDbEntity", "8", NomeDelLayer, "100", "AcDbText",
            "10", NumeroDXF(PartX), "20", NumeroDXF(PartY), "30", NumeroDXF(Quota), "40", "1.0", "1", NomeParticella, "100", "AcDbText"})
    End Sub

    Public Sub AggiungiSimboliPunti()
        ' Writes a POINT entity at (PartX, PartY, PartZ).
        ListaEntita.Items.AddRange(New Object() {"0", "POINT", "100", "AcDbEntity", "8", NomeDelLayer, "100", "AcDbPoint",
            "10", NumeroDXF(PartX), "20", NumeroDXF(PartY), "30", NumeroDXF(PartZ)})
    End Sub

    Public Sub AggiungiLinee()
        ' The start point uses codes 10/20 and the end point 11/21; no Z values are written.
        ListaEntita.Items.AddRange(New Object() {"0", "LINE", "100", "AcDbEntity", "8", NomeDelLayer, "100", "AcDbLine",
            "10", NumeroDXF(PartX), "20", NumeroDXF(PartY), "11", NumeroDXF(Partx2), "21", NumeroDXF(Party2)})
    End Sub

    ''' <summary>
    ''' The head of a closed polyline. GeneraDXF writes its vertices right after it, in the same list.
    ''' </summary>
    Public Sub AggiungiPolyLine()
        Dim Testa() As Object = {"0", "LWPOLYLINE", "100", "AcDbEntity", "8", NomeDelLayer, "100", "AcDbPolyline",
            "90", CStr(NumeroVerticiPolilinea + 1), "70", "1"}

        ' The same "+" test that GeneraDXF applies to the vertices picks the list here, so the
        ' header and its vertices stay together. Code 70 with value 1 closes the polyline.
        If InStr(NomeParticella, "+") > 0 Then
            ListaCase.Items.AddRange(Testa)
        Else
            ListaEntita.Items.AddRange(Testa)
        End If
    End Sub

    ''' <summary>
    ''' Writes 13 decimals and at least one integer digit. Under a comma culture, 12.5 formats as
    ''' "12,5000000000000" and is returned as "12.5000000000000".
    ''' </summary>
    Private Function NumeroDXF(Valore As Double) As String
        NumeroDXF = Replace(Trim(Format(Valore, "######0.0000000000000")), ",", ".")
    End Function

End Class
