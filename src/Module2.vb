''' <summary>
''' Turns the form file named by Comando into an EMP file and a PNG image beside it, then calls
''' Form1.EMPtoDXF. EsplodiModulistica reads the file into Modulistica and calls EsplodiPDFPubblico.
''' For a .PDF name, that routine pulls tagged blocks into an EMP text and a proposal and writes
''' both to a .DAT file; for a .DAT name, it splits the text at the map-extract marker. It then
''' builds the output lines in Form1.ListBox1, looks for a matching extract file and its image, and
''' writes the list out. Proposta, EMP and NomeEstratto are module state, overwritten on each run.
''' </summary>
Module Module2
    Public MancaImmagine As Integer = -1
    Public BitMap As Image
    ''' <summary>
    ''' Path of the extract matched to the current proposal, or empty when none was found or it has
    ''' no PNG beside it.
    ''' </summary>
    Public NomeEstratto As String = ""
    ''' <summary>
    ''' Whole text of the input file, read by EsplodiModulistica and parsed by EsplodiPDFPubblico.
    ''' </summary>
    Public Modulistica As String

    Public EMP As String
    Public SplitEMP As Object
    ''' <summary>
    ''' Proposal text; when the updated-map marker exists, it ends up holding only the part after
    ''' that marker.
    ''' </summary>
    Public Proposta As String
    Public SplitProposta As Object

    Sub EsplodiPDFPubblico()
        Dim path As Object
        Dim PathDAT As String
        Dim path1 As String
        Dim path2 As Object
        Dim C1 As String = ""
        Dim Direzione As String = ""
        Dim NumProp As String
        Dim ProfDitta As String = ""
        Dim Istruzioni As String = ""
        Dim TestoEMP As String = ""
        Dim TestoRilievo As String


        Dim j As Long
        Dim k As Long
        ' Template for the first output line: fields 3 to 5 are replaced from the source's first
        ' line, and the rest stay as written.
        Dim TestEstratto As String = "0|AUTOALLESTITO|0|A161|00030|72,102,103,114,329,1174|0|0|0|0|"
        Dim Con As Object
        Dim PathPNG As String
        Dim Path3 As String
        Dim CodiceComune As String = ""

        ' Only the text after the last dot picks the branch, compared case-insensitively, so
        ' C:\a.b\x.pdf counts as PDF.
        Con = Split(Comando, ".")
        If UCase(Con(UBound(Con))) = "PDF" Then
            ' A proposal left by an earlier file is not this file's.
            Proposta = ""
            ' Each element after the first starts right after a [TAG marker; cutting at [/TAG
            ' leaves, for example, 1000]|text, which Val reads as 1000 because it stops at the
            ' bracket.
            path = Split(Modulistica, "[TAG")
            For j = 1 To UBound(path)
                path2 = Split(path(j), "[/TAG")
                path(j) = path2(0)
            Next
            ' Codes 1000 and 2000 start TestoEMP and Proposta, and 1001 and 2001 append to them,
            ' with <nr> marking line breaks; a later 1000 or 2000 block discards earlier text.
            For j = 1 To UBound(path)

                Select Case Val(path(j))
                    Case 1000
                        path2 = Split(path(j), "<nr>")
                        path2(0) = Replace(path2(0), "1000]|", "")
                        TestoEMP = Join(path2, vbCrLf)
                    Case 1001
                        path2 = Split(path(j), "<nr>")
                        path2(0) = Replace(path2(0), "1001]|", "")
                        TestoEMP = TestoEMP & Join(path2, vbCrLf)
                    Case 2000
                        path2 = Split(path(j), "<nr>")
                        path2(0) = Replace(path2(0), "2000]|", "")
                        ' Each proposal block ends with a line break, so later splits on vbCrLf
                        ' leave an empty last element, which the loops below skip.
                        Proposta = Join(path2, vbCrLf) & vbCrLf
                    Case 2001
                        path2 = Split(path(j), "<nr>")
                        path2(0) = Replace(path2(0), "2001]|", "")
                        Proposta = Proposta & Join(path2, vbCrLf) & vbCrLf

                    Case 3000
                        path1 = Replace(path(j), "3000]|", "")
                        path2 = Split(path1, "|")
                        ' The 3000 block is pipe-separated and needs at least three fields; field
                        ' 2 becomes ProfDitta, the text searched for in extract headers below.
                        NumProp = path2(0)
                        ProfDitta = path2(2)

                        Istruzioni = Join(path2, vbCrLf)
                    Case 4000
                        path1 = Replace(path(j), "4000]|", "")
                        path2 = Split(path1, "<nr>")
                        For k = 0 To UBound(path2)
                            ' Removes every "9|" and then every remaining pipe, so "9|A|B" becomes
                            ' "AB".
                            path1 = Replace(path2(k), "9|", "")
                            path1 = Replace(path1, "|", "")
                            path2(k) = path1
                        Next
                        TestoRilievo = Join(path2, vbCrLf)
                        TestoRilievo = Replace(TestoRilievo, "\", "")
                    Case 5000

                        path1 = Replace(path(j), "5000]|", "")
                        path2 = Split(path1, "|")

                        Istruzioni = Istruzioni & Join(path2, vbCrLf)
                End Select


            Next

            ' Replacing the last element gives the sibling name, so C:\x\a.pdf becomes C:\x\a.DAT.
            Con(UBound(Con)) = "DAT"
            PathDAT = Join(Con, ".")

            My.Computer.FileSystem.WriteAllText(PathDAT, TestoEMP & vbCrLf & Proposta, False, System.Text.Encoding.ASCII)
            MsgBox("Creato Libretto " & vbCrLf & PathDAT, vbExclamation)
            ' Without a 2000 block nothing more is built; the user may only open the booklet
            ' editor, with the text copied to provviso.txt.
            If Proposta = "" Then
                If MsgBox("Proposta non trovata!" & vbCrLf & "Vuoi Editare il Libretto delle Misure?", vbYesNo) = vbYes Then
                    My.Computer.FileSystem.WriteAllText(CartellaOK_Geo & "\provviso.txt", TestoEMP & vbCrLf & Proposta, False, System.Text.Encoding.ASCII)
                    ModuloDaAttivare = "OK_GeoLibretti.EXE"
                    AttivaModulo()
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If

        Else

            If UCase(Con(UBound(Con))) = "DAT" Then
                'Estratto e Proposta
                Con = Split(Modulistica, "6|ESTRATTO DI MAPPA|")
                TestoEMP = Con(0)
                If UBound(Con) < 1 Then
                    If MsgBox("Proposta non trovata!" & vbCrLf & "Vuoi Editare il Libretto delle Misure?", vbYesNo) = vbYes Then
                        My.Computer.FileSystem.WriteAllText(CartellaOK_Geo & "\provviso.txt", Modulistica, False, System.Text.Encoding.ASCII)
                        ModuloDaAttivare = "OK_GeoLibretti.EXE"
                        AttivaModulo()
                        Exit Sub
                    Else
                        Exit Sub
                    End If
                Else
                    ' The whole text becomes the proposal, and the empty ProfDitta skips the
                    ' automatic extract search, leading to the association prompt.
                    Proposta = Modulistica
                    ProfDitta = ""
                End If
            End If
        End If
        Form1.ListBox2.Items.Clear()
        Form1.ListBox1.Items.Clear()
        path = Split(TestoEMP, vbCrLf)
        path1 = path(0)
        path = Split(path1, "|")

        path2 = Split(TestEstratto, "|")

        ' A first line "a|b|c|B123|00040|5,6" gives "0|AUTOALLESTITO|0|B123|00040|5,6|0|0|0|0|";
        ' the source line needs at least six fields.
        path2(3) = path(3)
        path2(4) = path(4)
        path2(5) = path(5)
        CodiceComune = path2(3)
        Direzione = path2(4)
        path1 = Join(path2, "|")

        Form1.ListBox1.Items.Add(path1)

        EMP = Proposta
        ' Text after the updated-map marker becomes the proposal, its first element being the rest
        ' of the marker line; without the marker, EMP and Proposta both stay the whole text.
        path = Split(EMP, "6|ESTRATTO DI MAPPA AGGIORNATO|")
        EMP = path(0)
        If UBound(path) > 0 Then
            Proposta = path(1)
            SplitProposta = Split(Proposta, vbCrLf)
        End If

        path = Split(EMP, vbCrLf)

        ' Stops before the empty element after the trailing line break; a code-8 line is kept only
        ' if its second field appears between pipes in the proposal.
        For j = 0 To UBound(path) - 1
            If Val(path(j)) = 8 Then
                path2 = Split(path(j), "|")
                If InStr(Proposta, "|" & path2(1) & "|") > 0 Then
                    Form1.ListBox1.Items.Add(path(j))
                End If
            End If

        Next

        path = Split(Proposta, vbCrLf)
        ' Index 0 is the remainder of the marker line and the last element follows the final line
        ' break, so both are skipped.
        For j = 1 To UBound(path) - 1
            Form1.ListBox1.Items.Add(path(j))
        Next
        path = Split(EMP, vbCrLf)
        ' The last EMP line goes at the end of the list; the extract's own last line may replace
        ' it below.
        Form1.ListBox1.Items.Add(path(UBound(path) - 1))

        ' Each proposal looks for its own extract.
        NomeEstratto = ""
        If ProfDitta <> "" Then
            ' ListBox2 holds the candidate files; any name containing .EMP qualifies, not only
            ' names ending with it.
            For Each Estratto As String In My.Computer.FileSystem.GetFiles(DrivePregeoProg & "\pregeo\estratti")
                If InStr(UCase(Estratto), ".EMP") > 0 Then
                    Form1.ListBox2.Items.Add(Estratto)
                End If
            Next
            For j = 0 To Form1.ListBox2.Items.Count - 1
                path1 = Form1.ListBox2.Items.Item(j)
                ' Only each candidate's first line is read, and the first file in listing order
                ' whose first line contains ProfDitta wins.
                Dim Leggi1 As New System.IO.StreamReader(path1)
                Dim Testo As String = ""
                Testo = Leggi1.ReadLine
                Leggi1.Close()
                If InStr(Testo, ProfDitta) > 0 Then
                    NomeEstratto = path1
                    Exit For
                End If
            Next
        End If

        If NomeEstratto = "" Then
            If MsgBox("Non è stato trovato l'Estratto associato a questa Proposta di Aggiornamento." & vbCrLf & vbCrLf & "Vuoi Associare un altro Estratto?", vbYesNo) = vbYes Then
                ' The answer file is deleted first so that one left by an earlier run is not read
                ' as this choice.
                If Dir(CartellaOK_Geo & "\TEMP\ESTRATTOASSOCIATO.txt") <> "" Then
                    Kill(CartellaOK_Geo & "\TEMP\ESTRATTOASSOCIATO.txt")
                End If
                C1 = "Associaestratto.EMP"
                Dim Shell1 As System.Diagnostics.Process
                Shell1 = System.Diagnostics.Process.Start(Application.StartupPath & "\OK_Estratti.exe", C1)
                ' Waiting ensures the answer file, if written, exists before it is checked.
                Shell1.WaitForExit()
                If Dir(CartellaOK_Geo & "\TEMP\ESTRATTOASSOCIATO.txt") <> "" Then
                    ' The file's whole content is used as the extract path.
                    NomeEstratto = My.Computer.FileSystem.ReadAllText(CartellaOK_Geo & "\TEMP\ESTRATTOASSOCIATO.txt")
                End If
            End If
        End If

        If NomeEstratto <> "" Then
            path = Split(NomeEstratto, ".")
            path(UBound(path)) = "PNG"
            PathPNG = Join(path, ".")
            If My.Computer.FileSystem.FileExists(PathPNG) Then
                path2 = Split(Comando, ".")
                path2(UBound(path2)) = "PNG"
                Path3 = Join(path2, ".")
                ' The image is copied beside Comando, so C:\x\a.DAT gives C:\x\a.PNG.
                FileCopy(PathPNG, Path3)
                path2 = Split(NomeEstratto, ".")
                path2(UBound(path2)) = "EMP"
                C1 = Join(path2, ".")
                path1 = My.Computer.FileSystem.ReadAllText(C1)
                path = Split(path1, vbCrLf)
                ' The last list line becomes the extract's last line, the element before the empty
                ' one left by the trailing line break.
                Form1.ListBox1.Items(Form1.ListBox1.Items.Count - 1) = path(UBound(path) - 1)
            Else
                ' An extract with no image beside it gets the blank image, as no extract does.
                NomeEstratto = ""
            End If
        End If
        If NomeEstratto = "" Then
            path2 = Split(Comando, ".")
            path2(UBound(path2)) = "PNG"
            Path3 = Join(path2, ".")
            ' Path3 is set in both branches, so Comando below always gets a PNG path.
            Form1.PictureBox5.Image.Save(Path3)
        End If

        path1 = ""
        ' Every list line, header first, is written with a trailing line break to the .EMP beside
        ' Comando, replacing any existing file.
        For j = 0 To Form1.ListBox1.Items.Count - 1
            path1 = path1 & Form1.ListBox1.Items.Item(j) & vbCrLf
        Next

        path2 = Split(Comando, ".")
        path2(UBound(path2)) = "EMP"
        C1 = Join(path2, ".")

        My.Computer.FileSystem.WriteAllText(C1, path1, False, System.Text.Encoding.ASCII)
        ' Comando names the PNG when EMPtoDXF is called.
        Comando = Path3

        Form1.EMPtoDXF()

    End Sub
    Sub EsplodiModulistica()
        ' The whole file is read first; the extension in Comando then decides how
        ' EsplodiPDFPubblico parses it.
        Modulistica = My.Computer.FileSystem.ReadAllText(Comando)
        EsplodiPDFPubblico()

    End Sub


End Module
