''' <summary>
''' Shared state of the DXF writers and of the proposal reader.
''' </summary>
Module Module1
    ' The registration check of GeneraDXF. Nothing here sets them so that it passes.
    Public DXFPERMESSI As Integer = 0
    Public Logato As Integer = 0

    ' Names of the layers written in the current drawing, each between "|".
    Public TuttiILayer As String = ""
    Public TempScalaDXF As Double
    ' Comma-separated names of extra layers.
    Public LayerAggiuntivi As String = ""

    ' What the next call of a DXF writer of Form1 writes.
    Public NomeParticella As String
    Public NomeDelLayer As String
    Public ColoreLayer As String
    Public BloccatoSiNo As String
    Public SpessoreLayer As String = ""
    Public PartX As Double
    Public PartY As Double
    Public PartZ As Double
    Public Partx2 As Double
    Public Party2 As Double
    Public PartD As String

    ' The vertices of the polygon being written.
    Public NumeroElenco As Long
    Public ElencoNome(20000) As String
    Public ElencoX(20000) As Double
    Public ElencoY(20000) As Double
    Public NumeroVerticiPolilinea As Long

    ' The file being converted, the program's folder, Pregeo's drive and the program to start.
    Public Comando As String
    Public CartellaOK_Geo As String = Application.StartupPath
    Public DrivePregeoProg As String = If(ConfigurationManager.AppSettings("DrivePregeoProg"), "C:")
    Public ModuloDaAttivare As String

    ''' <summary>
    ''' Starts the program of the suite named by ModuloDaAttivare, from the program's folder.
    ''' </summary>
    Sub AttivaModulo()
        Process.Start(CartellaOK_Geo & "\" & ModuloDaAttivare)
    End Sub

End Module
