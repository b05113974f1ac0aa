Imports System.IO
Imports System.Reflection
Imports NPOI.HSSF.UserModel

' Each test works on Form1 as the program joins it: the form takes Übergabe and passes Test(), as
' Form1_Load does after "No"; the controls are set and their events raised as a user would.
Public Class Form1Tests

    ''' <summary>
    ''' Form1.Übergabe is shared, so each call replaces the form a previous test left there, and
    ''' code that goes through Übergabe works on this new instance.
    ''' </summary>
    Private Shared Function Neu() As Form1
        Dim Form As New Form1
        Form1.Übergabe = Form
        Form.Test()
        Return Form
    End Function

    ' Raises a control's event (Click, Scroll, ...) so that the form's Handles clause takes it.
    Private Shared Sub Auslösen(ByVal Steuerelement As Control, ByVal Ereignis As String, ByVal e As EventArgs)
        ' Reflection finds the protected On<Ereignis> method and invokes it with e, raising the
        ' event exactly as the control would. If the name matches no method, GetMethod returns
        ' Nothing and Invoke throws NullReferenceException. An exception from a handler arrives
        ' wrapped in TargetInvocationException.
        Steuerelement.GetType().GetMethod("On" & Ereignis, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Steuerelement, {e})
    End Sub

    Private Shared Sub Klicken(ByVal Steuerelement As Control)
        ' Click carries no data, so EventArgs.Empty serves for every control.
        Auslösen(Steuerelement, "Click", EventArgs.Empty)
    End Sub

    ' Chooses a goods group and then one of its goods on tab Einbringung, the only tab on which the
    ' program reads KälteDaten.txt.
    Private Shared Sub Wählen(ByVal Form As Form1, ByVal Gruppe As String, ByVal Ware As String)
        ' The group must be chosen before the ware, because choosing the group refills ComboBox15.
        ' If a name is not in the list, IndexOf gives -1 and the selection is cleared.
        Form.TabControl1.SelectedIndex = 1
        Form.ComboBox14.SelectedIndex = Form.ComboBox14.Items.IndexOf(Gruppe)
        Form.ComboBox15.SelectedIndex = Form.ComboBox15.Items.IndexOf(Ware)
    End Sub

    ''' <summary>
    ''' Each Alle button copies the Decke field into the five other surfaces. "045" coming back with
    ''' its leading zero shows that the text is copied unchanged, not converted to a number.
    ''' </summary>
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

    ''' <summary>
    ''' Material(i) and RWert(i) belong to the same surface, so both arrays must list the surfaces
    ''' in the same order. The second choice must overwrite the R-value the first choice set.
    ''' </summary>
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
    Public Sub WarengruppeListetNurIhreWaren()
        Using Form = Neu()
            Form.TabControl1.SelectedIndex = 1
            Form.ComboBox14.SelectedIndex = Form.ComboBox14.Items.IndexOf("1 Fleisch")
            ' Assert.Equal on sequences also checks order and length, so no ware from another
            ' group may remain in the list.
            Assert.Equal({"Rindfleisch frisch", "Schweinefleisch frisch", "Rindfleisch gefroren", "Geflügel gefroren"}, Form.ComboBox15.Items.Cast(Of String)())
        End Using
    End Sub

    ''' <summary>
    ''' The expected texts are compared as strings, so the decimal comma in "-1,7" must appear
    ''' exactly as written.
    ''' </summary>
    <Fact>
    Public Sub WareFülltDieLagerdatenAusIhremSatz()
        Using Form = Neu()
            Wählen(Form, "1 Fleisch", "Rindfleisch gefroren")
            Assert.Equal("-20", Form.Lagertemperatur.Text)
            Assert.Equal("bis -18 °C", Form.temp.Text)
            Assert.Equal("90", Form.Lagerfeuchte.Text)
            Assert.Equal("bis 95 %", Form.FeuchteBis.Text)
            Assert.Equal("-1,7", Form.Gefrierpunkt.Text)
            Assert.Equal("3,2", Form.WKvG.Text)
            Assert.Equal("230", Form.WKG.Text)
            Assert.Equal("1,7", Form.WKnG.Text)
            Assert.Equal("9 bis 12 Monate", Form.Lagerzeit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BerechnungMitGefriergutZeigtAlleLeistungen()
        Using Form = Neu()
            Wählen(Form, "1 Fleisch", "Rindfleisch gefroren")
            Form.WandDecke.Text = "100"
            Klicken(Form.Button1)
            ' Splitting with StringSplitOptions.None keeps empty parts, so a label that starts
            ' with a line break yields a leading "", as in Ausgabe22 and Ausgabe33.
            Dim Zeilen = Function(Ausgabe As Label) Ausgabe.Text.Split({vbNewLine}, StringSplitOptions.None)
            Assert.Same(Form.TabPage3, Form.TabControl1.SelectedTab)
            ' The last line is the sum of the six above it: 111+111+152+152+82+131 = 739.
            Assert.Equal({"111 Watt", "111 Watt", "152 Watt", "152 Watt", "82 Watt", "131 Watt", "739 Watt"}, Zeilen(Form.Ausgabe11))
            Assert.Equal({"", "22 Kelvin", "18 Kelvin", "272 Watt", "900 Watt", "122 Watt", "1293 Watt"}, Zeilen(Form.Ausgabe22))
            Assert.Equal({"", "95 Watt", "100 Watt", "349 Watt", "92 Watt", "10 Watt", "646 Watt"}, Zeilen(Form.Ausgabe33))
            Dim Summen = Zeilen(Form.Ausgabe44)
            Assert.Equal({"739 Watt", "1293 Watt", "646 Watt", "2678 Watt", "536 Watt"}, Summen.Skip(2).Take(5))
            Assert.Equal(CInt(Val(Summen(5))) + CInt(Val(Summen(6))) & " Watt", Summen(7))

            Form.Einbringtemperatur.Text = "-10"
            ' Calling Berechnung2 directly recomputes only Ausgabe22, without clicking Button1
            ' again.
            Form.Berechnung2()
            Assert.Equal({"", "10 Kelvin", "0 Watt", "0 Watt", "67 Watt", "67 Watt"}, Zeilen(Form.Ausgabe22))

            Form.Lagertemperatur.Text = ""
            ' An empty Lagertemperatur makes Berechnung1 throw InvalidCastException instead of
            ' returning, and the test expects that.
            Assert.Throws(Of InvalidCastException)(Sub() Form.Berechnung1())
        End Using
    End Sub

    <Fact>
    Public Sub DünneDeckeÖffnetWandstärkeMitDemBandende()
        Using Form = Neu()
            Form.Lagertemperatur.Text = "-20"
            Form.WandDecke.Text = "60"
            Form.Berechnung1()
            ' Application.OpenForms lists only forms that are open, so Single fails if the 60 mm
            ' ceiling opened no dialog, or more than one.
            Dim Dialog = Application.OpenForms.OfType(Of Wandstärke)().Single()
            Klicken(Dialog.Button1)
            Assert.True(Dialog.IsDisposed)
            Form.Lagertemperatur.Text = "-1"
            Form.WandDecke.Text = "80"
            Form.Berechnung1()
            ' At -1 °C with 80 mm, Berechnung1 opens no Wandstärke dialog at all.
            Assert.Empty(Application.OpenForms.OfType(Of Wandstärke)())
        End Using
    End Sub

    <Fact>
    Public Sub TagesmasseFolgtFlächeUndEinbringfrequenz()
        Using Form = Neu()
            Assert.Equal("4,5", Form.Nutzfläche.Text)
            Assert.Equal("338", Form.EingabeMasse.Text)
            Form.RadioButton2.Checked = True
            ' Switching back to RadioButton1 gives 338 again, so the mass is recomputed from the
            ' current choice rather than scaled step by step.
            Assert.Equal("281", Form.EingabeMasse.Text)
            Form.RadioButton1.Checked = True
            Assert.Equal("338", Form.EingabeMasse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaufzeitSetztStundenUndLeistungszuschlag()
        Using Form = Neu()
            Form.HScrollBar1.Value = 16
            ' Setting Value alone raises ValueChanged but never Scroll, so the test raises Scroll
            ' itself with the same position.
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
            ' All three calculations and Ausgabe run before ExcelDaten, so S1, S2, S3, ML and ZS
            ' hold computed values when they are written out.
            Form.Berechnung1()
            Form.Berechnung2()
            Form.Berechnung3()
            Form.Ausgabe()

            ' ExcelDaten writes into Path1, so it points at a temporary copy and the template
            ' Muster01.klb stays unchanged. Passing True to File.Copy lets the test run again.
            Form.Path1 = Path.Combine(Path.GetTempPath(), "Kühlbox-Test.xls")
            File.Copy("Muster01.klb", Form.Path1, True)
            Form.ExcelDaten()

            Using Datei As New FileStream(Form.Path1, FileMode.Open, FileAccess.Read)
                ' The saved file is reopened independently through NPOI, whose rows and columns
                ' count from 0: Zelle(10, 0) is cell A11.
                Dim Blatt = New HSSFWorkbook(Datei).GetSheetAt(0)
                Dim Zelle = Function(Zeile As Integer, Spalte As Integer) Blatt.GetRow(Zeile).GetCell(Spalte)
                Assert.Equal("Kühlzellenberechnung", Zelle(0, 0).StringCellValue)
                Assert.Equal("Länge", Zelle(10, 0).StringCellValue)
                ' Strings such as "3,0" were written as text cells, while the S values were
                ' written as numbers, so the test reads StringCellValue for the first and
                ' NumericCellValue for the second.
                Assert.Equal("3,0", Zelle(10, 2).StringCellValue)
                Assert.Equal("2,2", Zelle(11, 2).StringCellValue)
                ' The third argument compares 6.6 to six decimal places.
                Assert.Equal(6.6, Zelle(14, 2).NumericCellValue, 6)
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
                ' ZS must be positive, so that the equalities above cannot all pass with cells and
                ' fields that are zero.
                Assert.True(Form.ZS > 0)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TextdateiHältEingabenUndErgebnisse()
        Using Form = Neu()
            Wählen(Form, "1 Fleisch", "Rindfleisch gefroren")
            Form.WandDecke.Text = "100"
            Klicken(Form.Button1)
            ' The old report is deleted first, so the file read next can only come from this click
            ' on Button5.
            File.Delete("Kühlzelle.txt")
            Klicken(Form.Button5)
            Dim Bericht = File.ReadAllText("Kühlzelle.txt")
            Assert.Contains("Fläche der Kühlzelle  : 6,6 m²", Bericht)
            Assert.Contains("Gefriergut            : Rindfleisch gefroren", Bericht)
            Assert.Contains("Lagertemperatur       : -20 °C", Bericht)
            Assert.Contains("Verluste durch Einbringgut                  :  1293 Watt", Bericht)
            ' The total in the report must be exactly the text form of the field ZS.
            Assert.Contains("Abzuführende Leistung                        : " & Form.ZS & " Watt", Bericht)
        End Using
    End Sub

    <Fact>
    Public Sub InfoFülltSeinenText()
        Using Form = Neu()
            Klicken(Form.Button2)
            ' The dialog is disposed at the end of Using, so no Info form is left open for later
            ' tests.
            Using Dialog = Application.OpenForms.OfType(Of Info)().Single()
                Assert.StartsWith(" Wir hoffen", Dialog.Label1.Text)
                ' Both links reach Process.Start, which throws under Mono (see README).
                For Each Link In {Dialog.LinkLabel4, Dialog.LinkLabel5}
                    Dim Fehler = Record.Exception(Sub() Auslösen(Link, "LinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0))))
                    ' Record.Exception returns Nothing when no exception occurs; the ?. operator
                    ' then yields Nothing and IsType fails. The inner exception is checked because
                    ' Invoke wraps the one thrown.
                    Assert.IsType(Of ComponentModel.Win32Exception)(Fehler?.InnerException)
                Next
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SchließenBeendetDasFormular()
        ' No Using here, because Button3 must dispose the form by itself.
        Dim Form = Neu()
        Klicken(Form.Button3)
        Assert.True(Form.IsDisposed)
    End Sub

End Class
