''' <summary>
''' Form that shows a fixed four-row table of temperature ranges with their wall thickness and
''' U-value in Label1; Button1 closes it.
''' </summary>
Public Class Wandstärke

    Public Sub New()
        MyBase.New()

        'Wird vom Windows Form-Designer benötigt.
        InitializeComponent()

        'Hinzufügen von Initialisierungen nach dem Aufruf von InitializeComponent()

    End Sub

    Private Sub Wandstärke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first assignment replaces the label text and each later line appends a row, so
        ' reloading never duplicates rows; the leading spaces on later rows roughly align the
        ' columns.
        Me.Label1.Text = "+60 bis  -2°C   Wandstärke =   80mm  U-Wert = 0,24 W/m²*K" & Environment.NewLine
        Me.Label1.Text &= "    -3 bis -20°C  Wandstärke = 100mm  U-Wert = 0,24 W/m²*K" & Environment.NewLine
        Me.Label1.Text &= "  -21 bis -30°C  Wandstärke = 120mm  U-Wert = 0,16 W/m²*K" & Environment.NewLine
        Me.Label1.Text &= "  -31 bis -45°C  Wandstärke = 150mm  U-Wert = 0,13 W/m²*K"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
