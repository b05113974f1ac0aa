Imports System.IO
Imports System.Reflection
Imports NPOI.HSSF.UserModel

' Each test works on Form1 as the program joins it: the form takes Übergabe and passes Test(), as
' Form1_Load does after "No"; the controls are set and their events raised as a user would.
Public Class Form1Tests

    Private Shared Function Neu() As Form1
        Dim Form As New Form1
        Form1.Übergabe = Form
        Form.Test()
        Return Form
    End Function

    ' Raises a control's event (Click, Scroll, ...) so that the form's Handles clause takes it.
    Private Shared Sub Auslösen(ByVal Steuerelement As Control, ByVal Ereignis As String, ByVal e As EventArgs)
        Steuerelement.GetType().GetMethod("On" & Ereignis, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Steuerelement, {e})
    End Sub

    Private Shared Sub Klicken(ByVal Steuerelement As Control)
        Auslösen(Steuerelement, "Click", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub AlleFelderÜbernehmenDieWerteDerDecke()
        Using Form = Neu()
            Form.TempDecke.Text = "5"
            Form.MatDecke.Text = "Kork"
            Form.WandDecke.Text = "100"
            Form.RWertDecke.Text = "045"
            Klicken(Form.AlleTemp)
            Klicken(Form.AlleMat)
            Klicken(Form.AlleWand)
            Klicken(Form.AlleRWert)
            For Each Feld In {Form.TempLinks, Form.TempBreite, Form.TempUnten, Form.TempVorder, Form.TempHinten}
                Assert.Equal("5", Feld.Text)
            Next
            For Each Feld In {Form.MatLinks, Form.MatBreite, Form.MatUnten, Form.MatVorder, Form.MatHinten}
                Assert.Equal("Kork", Feld.Text)
            Next
            For Each Feld In {Form.WandLinks, Form.WandBreite, Form.WandUnten, Form.WandVorder, Form.WandHinten}
                Assert.Equal("100", Feld.Text)
            Next
            For Each Feld In {Form.RWertLinks, Form.RWertBreite, Form.RWertUnten, Form.RWertVorder, Form.RWertHinten}
                Assert.Equal("045", Feld.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MaterialSetztDenRWertSeinerFläche()
        Using Form = Neu()
            Dim Material = {Form.MatDecke, Form.MatLinks, Form.MatBreite, Form.MatUnten, Form.MatVorder, Form.MatHinten}
            Dim RWert = {Form.RWertDecke, Form.RWertLinks, Form.RWertBreite, Form.RWertUnten, Form.RWertVorder, Form.RWertHinten}
            For i = 0 To 5
                Material(i).SelectedIndex = Material(i).Items.IndexOf("Kork")
                Assert.Equal("045", RWert(i).Text)
                Material(i).SelectedIndex = Material(i).Items.IndexOf("Polyuretan")
                Assert.Equal("020", RWert(i).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TagesmasseFolgtFlächeUndEinbringfrequenz()
        Using Form = Neu()
            Assert.Equal("4,5", Form.Nutzfläche.Text)
            Assert.Equal("338", Form.EingabeMasse.Text)
            Form.RadioButton2.Checked = True
            Assert.Equal("281", Form.EingabeMasse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaufzeitSetztStundenUndLeistungszuschlag()
        Using Form = Neu()
            Form.HScrollBar1.Value = 16
            Auslösen(Form.HScrollBar1, "Scroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 16))
            Assert.Equal("16", Form.Stunden.Text)
            Assert.Equal("150 %", Form.Leistungszuschlag.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExcelListeHältEingabenUndErgebnisse()
        Using Form = Neu()
            Form.ComboBox15.Text = "Äpfel"
            Form.Lagertemperatur.Text = "2"
            Form.Gefrierpunkt.Text = "-1,5"
            Form.WKvG.Text = "3,6"
            Form.WKG.Text = "280"
            Form.WKnG.Text = "1,9"
            Form.WandDecke.Text = "80"
            Form.Berechnung1()
            Form.Berechnung2()
            Form.Berechnung3()
            Form.Ausgabe()

            Form.Path1 = Path.Combine(Path.GetTempPath(), "Kühlbox-Test.xls")
            File.Copy("Muster01.klb", Form.Path1, True)
            Form.ExcelDaten()

            Using Datei As New FileStream(Form.Path1, FileMode.Open, FileAccess.Read)
                Dim Blatt = New HSSFWorkbook(Datei).GetSheetAt(0)
                Dim Zelle = Function(Zeile As Integer, Spalte As Integer) Blatt.GetRow(Zeile).GetCell(Spalte)
                Assert.Equal("Kühlzellenberechnung", Zelle(0, 0).StringCellValue)
                Assert.Equal("Länge", Zelle(10, 0).StringCellValue)
                Assert.Equal("3,0", Zelle(10, 2).StringCellValue)
                Assert.Equal("2,2", Zelle(11, 2).StringCellValue)
                Assert.Equal(6, Zelle(14, 2).NumericCellValue)
                Assert.Equal("Gefriergut", Zelle(10, 4).StringCellValue)
                Assert.Equal("Äpfel", Zelle(10, 6).StringCellValue)
                Assert.Equal("338", Zelle(18, 6).StringCellValue)
                Assert.Equal("20", Zelle(34, 2).StringCellValue)
                Assert.Equal("Transmission", Zelle(39, 0).StringCellValue)
                Assert.Equal(Form.S1, Zelle(39, 3).NumericCellValue)
                Assert.Equal(Form.S2, Zelle(41, 3).NumericCellValue)
                Assert.Equal(Form.S3, Zelle(43, 3).NumericCellValue)
                Assert.Equal(Form.S1 + Form.S2 + Form.S3, Zelle(45, 3).NumericCellValue)
                Assert.Equal(Form.ML, Zelle(47, 3).NumericCellValue)
                Assert.Equal("Kälteleistung gesamt", Zelle(49, 0).StringCellValue)
                Assert.Equal(Form.ZS, Zelle(49, 3).NumericCellValue)
                Assert.True(Form.ZS > 0)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SchließenBeendetDasFormular()
        Dim Form = Neu()
        Klicken(Form.Button3)
        Assert.True(Form.IsDisposed)
    End Sub

End Class
