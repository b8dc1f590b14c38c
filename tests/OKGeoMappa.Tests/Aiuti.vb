Imports System.Drawing.Imaging
Imports System.Reflection

' The default Form1 and the module globals are shared: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the default Form1, their input files and a reader of the DXF written.
''' </summary>
Friend Module Aiuti
    ' An extract: parcels 72 and 102+, a line L, points plain, PF with a description, L and %,
    ' a measured distance and the framing record (north 2000, east 1000, scale 0.5).
    Public ReadOnly Estratto() As String = {
        "0|GEOM.ROSSI MARIO|0|A161|00030|72,102|0|0|0|0|",
        "8|101|1950.00|1050.00|0|", "8|102|1950.00|1100.00|0|", "8|103|1900.00|1100.00|0|",
        "8|104|1900.00|1050.00|0|", "8|105|1950.00|1150.00|0|", "8|106|1900.00|1150.00|0|",
        "8|PF01/0030/A161|1850.00|1075.00|0|FONTANA|", "8|L1|1870.00|1020.00|0|",
        "8|L2|1870.00|1180.00|0|", "8|%1|1925.00|1075.00|0|",
        "7|1|101|102|103|104|0|72|1925.00|1075.00|", "7|1|102|105|106|103|0|102+|1925.00|1125.00|",
        "7|1|L1|L2|L|", "6|DISTANZA|101|103|", "9|INQUADRAMENTO|2000.00|1000.00|0.5|"}

    Public ReadOnly Property Finestra As Form1
        Get
            Return OK_GeoMappa.My.MyProject.Forms.Form1
        End Get
    End Property

    Function NuovaCartella() As String
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "okgeo", Path.GetRandomFileName())
        Directory.CreateDirectory(Cartella)
        Return Cartella
    End Function

    ' Writes the lines with CRLF, as Pregeo does.
    Sub ScriviRighe(Percorso As String, Righe As IEnumerable(Of String))
        File.WriteAllText(Percorso, String.Join(vbCrLf, Righe) & vbCrLf)
    End Sub

    ' Writes Nome.EMP and its image Nome.PNG; returns the image's path.
    Function ScriviEstratto(Cartella As String, Nome As String, Righe As IEnumerable(Of String), Larghezza As Integer, Altezza As Integer) As String
        Dim Immagine As String = Path.Combine(Cartella, Nome & ".PNG")
        ScriviRighe(Path.Combine(Cartella, Nome & ".EMP"), Righe)
        Using Bmp As New Bitmap(Larghezza, Altezza)
            Bmp.Save(Immagine, ImageFormat.Png)
        End Using
        Return Immagine
    End Function

    ' The groups of a DXF: one list of (code, value) pairs for each group 0.
    Function LeggiDXF(Percorso As String) As List(Of List(Of String()))
        Dim Righe() As String = File.ReadAllLines(Percorso)
        Dim Gruppi As New List(Of List(Of String()))
        For i = 0 To Righe.Length - 2 Step 2
            If Trim(Righe(i)) = "0" Then Gruppi.Add(New List(Of String()))
            Gruppi(Gruppi.Count - 1).Add({Trim(Righe(i)), Righe(i + 1)})
        Next
        Return Gruppi
    End Function

    Function Valore(Gruppo As List(Of String()), Codice As String) As String
        Return Gruppo.First(Function(C) C(0) = Codice)(1)
    End Function

    ' The groups of one kind, optionally on one layer.
    Function Entita(Dxf As List(Of List(Of String())), Tipo As String, Optional Layer As String = Nothing) As List(Of List(Of String()))
        Return Dxf.Where(Function(G) G(0)(1) = Tipo AndAlso (Layer Is Nothing OrElse Valore(G, "8") = Layer)).ToList()
    End Function

    ' The points of a group as "x,y x,y ...", from its codes 10 to 18 and 20 to 28 in order.
    Function Vertici(Gruppo As List(Of String())) As String
        Dim X = Gruppo.Where(Function(C) C(0).Length = 2 AndAlso C(0)(0) = "1"c).Select(Function(C) Val(C(1))).ToList()
        Dim Y = Gruppo.Where(Function(C) C(0).Length = 2 AndAlso C(0)(0) = "2"c).Select(Function(C) Val(C(1))).ToList()
        Return String.Join(" ", X.Select(Function(V, i) V.ToString(Globalization.CultureInfo.InvariantCulture) & "," & Y(i).ToString(Globalization.CultureInfo.InvariantCulture)))
    End Function

    ' The names of the layers in the LAYER table.
    Function NomiLayer(Dxf As List(Of List(Of String()))) As List(Of String)
        Return Entita(Dxf, "LAYER").Select(Function(G) Valore(G, "2")).ToList()
    End Function
End Module

''' <summary>
''' Answers the message boxes shown while it lives: Yes to those whose text holds Domanda, No to
''' all others. Testi keeps their texts.
''' </summary>
Friend Class Risposte
    Implements IDisposable

    Private WithEvents Orologio As New Timer With {.Interval = 100}
    Private ReadOnly Domanda As String
    Private ReadOnly Risposti As New List(Of Form)
    Public ReadOnly Testi As New List(Of String)

    Public Sub New(Optional Domanda As String = Nothing)
        Me.Domanda = Domanda
        Orologio.Start()
    End Sub

    Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
        For Each Modulo As Form In New ArrayList(Application.OpenForms)
            If Modulo.GetType().Name = "MessageBoxForm" AndAlso Not Risposti.Contains(Modulo) Then
                Dim Testo As String = Modulo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Modulo)
                Risposti.Add(Modulo)
                Testi.Add(Testo)
                Modulo.DialogResult = If(Domanda IsNot Nothing AndAlso Testo.Contains(Domanda), DialogResult.Yes, DialogResult.No)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub
End Class
