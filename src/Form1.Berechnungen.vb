' Computes the cooling load of a cold room from the form's text boxes and writes labelled results
' into paired label and value boxes. Change events chain together: a new Füllung value
' recalculates the usable area, which raises Nutzfläche_TextChanged, which runs Masse and fills
' EingabeMasse, and Berechnung2 later reads that mass. Button1_Click runs Berechnung1, Berechnung2
' and Berechnung3 in that order, because they share the totals S1, S2 and S3 and Berechnung3 needs
' the first two. Inputs are converted implicitly from text, so non-numeric text throws; only
' Button1_Click catches that.
Imports System.Data.OleDb
Imports Microsoft.Office.Core
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Cancel closes the form, and Yes opens ReadMe.txt from the current working directory in
        ' Notepad and then closes the form; only No leaves the form open.
        Dim MyReadMe As DialogResult = MessageBox.Show("Bitte ""ReadMe.txt"" - Datei vor Beginn lesen.", "VORSICHT !", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
        If MyReadMe = DialogResult.Cancel Then
            Me.Close()
        End If
        If MyReadMe = DialogResult.Yes Then
            Process.Start("notepad.exe", Environment.CurrentDirectory & "\ReadMe.txt")
            Me.Close()
        End If
        Übergabe = Me
        ' Übergabe is given this form instance before Test() is called.
        Test()
    End Sub

#Region "Materialien"

    'temp.
    Private Sub AlleTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleTemp.Click
        ' Copies the ceiling value to the five other surfaces; the Breite boxes are the ones
        ' Berechnung1 reports as the right wall.
        TempLinks.Text = TempDecke.Text
        TempBreite.Text = TempDecke.Text
        TempUnten.Text = TempDecke.Text
        TempVorder.Text = TempDecke.Text
        TempHinten.Text = TempDecke.Text
    End Sub

    'Materialien
    Private Sub AlleMat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleMat.Click
        ' Same copy for the insulation material of all surfaces; each assignment raises that box's
        ' SelectedIndexChanged handler when the index changes.
        MatLinks.Text = MatDecke.Text
        MatBreite.Text = MatDecke.Text
        MatUnten.Text = MatDecke.Text
        MatVorder.Text = MatDecke.Text
        MatHinten.Text = MatDecke.Text
    End Sub

    'Wandstärke
    Private Sub AlleWand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleWand.Click
        ' Same copy for wall thickness, which Berechnung1 reads in whole millimetres.
        WandLinks.Text = WandDecke.Text
        WandBreite.Text = WandDecke.Text
        WandUnten.Text = WandDecke.Text
        WandVorder.Text = WandDecke.Text
        WandHinten.Text = WandDecke.Text
    End Sub

    'R-Wert
    Private Sub AlleRWert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleRWert.Click
        ' Same copy for the R-value text.
        RWertLinks.Text = RWertDecke.Text
        RWertBreite.Text = RWertDecke.Text
        RWertUnten.Text = RWertDecke.Text
        RWertVorder.Text = RWertDecke.Text
        RWertHinten.Text = RWertDecke.Text
    End Sub


    Private Sub MatDecke_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatDecke.SelectedIndexChanged
        ' The material name must match the item text exactly; a name not listed leaves the R-value
        ' unchanged. Berechnung1 reads the value as an integer and divides it by 1000, so "025"
        ' becomes 0.025, which divides the wall thickness in metres.
        If (MatDecke.Text = "Polyuretan") Then RWertDecke.Text = "020"
        If (MatDecke.Text = "Ploystyrol") Then RWertDecke.Text = "025"
        If (MatDecke.Text = "Phenolharz") Then RWertDecke.Text = "028"
        If (MatDecke.Text = "Minerldämmstof") Then RWertDecke.Text = "030"
        If (MatDecke.Text = "Kork") Then RWertDecke.Text = "045"
        If (MatDecke.Text = "Holzwolle") Then RWertDecke.Text = "035"

    End Sub
    Private Sub MatLinks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatLinks.SelectedIndexChanged
        ' Same name-to-value table as for the ceiling; all six handlers must be changed together
        ' to stay consistent.
        If (MatLinks.Text = "Polyuretan") Then RWertLinks.Text = "020"
        If (MatLinks.Text = "Ploystyrol") Then RWertLinks.Text = "025"
        If (MatLinks.Text = "Phenolharz") Then RWertLinks.Text = "028"
        If (MatLinks.Text = "Minerldämmstof") Then RWertLinks.Text = "030"
        If (MatLinks.Text = "Kork") Then RWertLinks.Text = "045"
        If (MatLinks.Text = "Holzwolle") Then RWertLinks.Text = "035"
    End Sub
    Private Sub MatHinten_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatHinten.SelectedIndexChanged
        If (MatHinten.Text = "Polyuretan") Then RWertHinten.Text = "020"
        If (MatHinten.Text = "Ploystyrol") Then RWertHinten.Text = "025"
        If (MatHinten.Text = "Phenolharz") Then RWertHinten.Text = "028"
        If (MatHinten.Text = "Minerldämmstof") Then RWertHinten.Text = "030"
        If (MatHinten.Text = "Kork") Then RWertHinten.Text = "045"
        If (MatHinten.Text = "Holzwolle") Then RWertHinten.Text = "035"
    End Sub
    Private Sub MatUnten_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatUnten.SelectedIndexChanged
        If (MatUnten.Text = "Polyuretan") Then RWertUnten.Text = "020"
        If (MatUnten.Text = "Ploystyrol") Then RWertUnten.Text = "025"
        If (MatUnten.Text = "Phenolharz") Then RWertUnten.Text = "028"
        If (MatUnten.Text = "Minerldämmstof") Then RWertUnten.Text = "030"
        If (MatUnten.Text = "Kork") Then RWertUnten.Text = "045"
        If (MatUnten.Text = "Holzwolle") Then RWertUnten.Text = "035"
    End Sub
    Private Sub MatVorder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatVorder.SelectedIndexChanged
        If (MatVorder.Text = "Polyuretan") Then RWertVorder.Text = "020"
        If (MatVorder.Text = "Ploystyrol") Then RWertVorder.Text = "025"
        If (MatVorder.Text = "Phenolharz") Then RWertVorder.Text = "028"
        If (MatVorder.Text = "Minerldämmstof") Then RWertVorder.Text = "030"
        If (MatVorder.Text = "Kork") Then RWertVorder.Text = "045"
        If (MatVorder.Text = "Holzwolle") Then RWertVorder.Text = "035"
    End Sub
    Private Sub MatBreite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatBreite.SelectedIndexChanged
        If (MatBreite.Text = "Polyuretan") Then RWertBreite.Text = "020"
        If (MatBreite.Text = "Ploystyrol") Then RWertBreite.Text = "025"
        If (MatBreite.Text = "Phenolharz") Then RWertBreite.Text = "028"
        If (MatBreite.Text = "Minerldämmstof") Then RWertBreite.Text = "030"
        If (MatBreite.Text = "Kork") Then RWertBreite.Text = "045"
        If (MatBreite.Text = "Holzwolle") Then RWertBreite.Text = "035"
    End Sub
#End Region


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A new Info instance is created on each click and shown modeless, so several can be open
        ' at once.
        Dim MyFormInfo As New Info
        MyFormInfo.Show()
    End Sub
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged


        ' Assigning Nutzfläche.Text raises Nutzfläche_TextChanged when the value changes, which
        ' reruns Masse.
        Nutzfläche.Text = NettoNutzfläche()


        ' The three clsKälteDaten calls run in this order, and only while the tab at index 1 is
        ' selected.
        If (TabControl1.SelectedIndex = 1) Then
            clsKälteDaten.PrüfungDatei()
            clsKälteDaten.DateiLesen()
            clsKälteDaten.ComboDaten()
        End If


    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged

        If (TabControl1.SelectedIndex = 1) Then
            ' Like the ComboBox14 handler, the values are passed on only while tab index 1 is
            ' selected.
            clsKälteDaten.Wertübergabe()
        End If

    End Sub

    ''' <summary>
    ''' The return type is undeclared, so it is Object. Width and depth are first rounded to one
    ''' decimal by CInt(x*10)/10; CInt rounds a half to even.
    ''' </summary>
    Function NettoNutzfläche()

        'Nutzfläche ist Netto ohne Seitenwände, also Wand vom Rolltor rechts.
        Dim Breite As Double = CInt(Me.Breite.Text * 10) / 10
        Dim Tiefe As Double = CInt(Me.Länge.Text * 10) / 10
        ' A strip of width 1 and length Tiefe − 0.9 is subtracted. For example, Breite 10 and
        ' Länge 20 give 200 − 19.1 = 180.9.
        Dim Nutzfläche As Double = Tiefe * Breite - (Tiefe - 0.9) * 1 'Wandstärke z.Zt. 0.9 Meter
        Return Nutzfläche

    End Function

    ''' <summary>
    ''' Stored mass = usable area × height × fill value × factor × packing density. The factor comes
    ''' from the checked radio button.
    ''' </summary>
    Function Masse()
        Dim Nutzfläche As Double
        Dim Höhe As Double = CInt(Me.Höhe.Text * 10) / 10
        Dim Faktor As Double
        Dim Füllung As Double = CInt(Me.Füllung.Text * 10) / 10
        Dim Packungsdichte As Double = CInt(Me.Packungsdichte.Text * 10) / 10
        ' The area is rounded to two decimals; the other inputs are rounded to one.
        Nutzfläche = CInt((Me.Nutzfläche.Text * 100)) / 100
        Dim Volumen As Double = Nutzfläche * Höhe
        ' If no radio button is checked, Faktor stays 0 and the mass becomes 0.
        If RadioButton1.Checked = True Then Faktor = 2 / 10
        If RadioButton2.Checked = True Then Faktor = 2 / 12
        If RadioButton3.Checked = True Then Faktor = 2 / 14
        ' For example, area 180.9, height 4, Füllung 0.5, RadioButton1 (0.2) and density 0.8 give
        ' 723.6 × 0.5 × 0.2 × 0.8 = 57.888, so EingabeMasse shows 58.
        Masse = Volumen * Füllung * Faktor * Packungsdichte
        ' EingabeMasse is the value Berechnung2 reads as the mass.
        EingabeMasse.Text = CInt(Masse)
        Return Masse

    End Function

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Stunden.Text = HScrollBar1.Value

        ' The surcharge is 24 divided by the hours, as a percent. For example, 16 hours gives 150
        ' % and 12 hours gives 200 %.
        Me.Leistungszuschlag.Text = CInt(24 / Stunden.Text * 100) & " %"
    End Sub

    ''' <summary>
    ''' Mid is 1-based, so Füllung receives the three characters beginning nine from the end of the
    ''' selected text. That text must have at least nine characters and those three must parse as a
    ''' number. Setting Füllung raises Füllung_TextChanged before the area is set again here.
    ''' </summary>
    Private Sub VolumenEinheit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumenEinheit.SelectedIndexChanged
        'Füllungswert in TexBox1 laden,ist nicht Sichtbar.
        Füllung.Text = Mid(VolumenEinheit.Text, VolumenEinheit.Text.Length - 8, 3)
        'Netonutzfläche ausfüllen
        Nutzfläche.Text = NettoNutzfläche()

    End Sub

    'Aufruf der Function Masse()
    Private Sub Füllung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Füllung.TextChanged
        ' The area is refreshed first; if it changes, Nutzfläche_TextChanged also runs Masse, so
        ' Masse can run twice.
        Nutzfläche.Text = NettoNutzfläche()
        Masse()
    End Sub
    Private Sub Packungsdichte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Packungsdichte.TextChanged

    End Sub
    Private Sub Nutzfläche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nutzfläche.TextChanged
        ' Any change to the area, typed or computed, updates the mass.
        Masse()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' A change of the radio button changes Faktor, so the mass is recomputed.
        Masse()
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Masse()
    End Sub

#Region "Berechnungen"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The results tab is selected before calculating; on error the form switches back to
        ' TabPage2.
        TabControl1.SelectedTab = TabPage3
        Try
            ' The order matters: Berechnung3 uses S1 and S2, which Berechnung1 and Berechnung2
            ' set.
            Berechnung1()
            Berechnung2()
            Berechnung3()
            Ausgabe()

        Catch ex As Exception
            ' Any exception from a stage, including a failed text conversion, ends up here; output
            ' already written by earlier stages stays in place.
            MessageBox.Show("Bitte überprüfen Sie Ihre Eingaben", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Information)

            TabControl1.SelectedTab = TabPage2

        End Try

    End Sub
#Region "Berechnung 1"
    ''' <summary>
    ''' Computes the heat flow through the six surfaces as area × K × (outside temperature − storage
    ''' temperature) and stores the rounded total in S1.
    ''' </summary>
    Sub Berechnung1()

        'Wärmeübergangskoeffizenten ’a’, K-Wert lt. wärmetechnischem Masseinheit 
        'bei horizontalen Flächen a =0.17
        'bei vertikalen Flächen a =0.13
        'bei Armstrong-Boden a = 0.08
        'bei der Luft auf der ’Warmseite’ der Wand a=0.04
        'bei der Luft auf der ’Kaltseite’ der Wand a=0.13

        'BEGIN Variablendefinitionen------------------------------------------
        Dim Breite As Double
        ' Room dimensions are rounded to one decimal, as in NettoNutzfläche.
        Breite = CInt(Me.Breite.Text * 10) / 10
        Dim Tiefe As Double
        Tiefe = CInt(Me.Länge.Text * 10) / 10
        Dim Höhe As Double
        Höhe = CInt(Me.Höhe.Text * 10) / 10

        Dim UnteK As Double
        Dim UnteT As Double
        Dim UnteS As Double
        Dim UnteRWert As Double

        Dim DeckeK As Double
        Dim DeckeT As Double
        Dim DeckeS As Double
        Dim DeckeRWert As Double

        Dim LinksK As Double
        Dim LinksT As Double
        Dim LinksS As Double
        Dim LinksRWert As Double

        Dim RechtsK As Double
        Dim RechtsT As Double
        Dim RechtsS As Double
        Dim RechtsRWert As Double

        Dim VorderK As Double
        Dim VorderT As Double
        Dim VorderS As Double
        Dim VorderRWert As Double

        Dim HintenK As Double
        Dim HintenT As Double
        Dim HintenS As Double
        Dim HintenRWert As Double

        Dim Lagertemperatur As Double
        'END Variablendefinitionen------------------------------------------

        Lagertemperatur = CInt(Me.Lagertemperatur.Text)
        Dim MyWandstärke As New Wandstärke
        ' Only the ceiling thickness is checked. The temperature bands do not overlap, so at most
        ' one check shows Wandstärke. It is shown modeless and the calculation goes on.
        ' Temperatures outside −45 to 60 are not checked.
        If Lagertemperatur <= 60 And Lagertemperatur >= -2 And CDbl(Me.WandDecke.Text) < 80 Then
            MyWandstärke.Show()

        End If
        If Lagertemperatur <= -3 And Lagertemperatur >= -20 And CDbl(Me.WandDecke.Text) < 100 Then
            MyWandstärke.Show()
        End If
        If Lagertemperatur <= -21 And Lagertemperatur >= -30 And CDbl(Me.WandDecke.Text) < 120 Then
            MyWandstärke.Show()
        End If
        If Lagertemperatur <= -31 And Lagertemperatur >= -45 And CDbl(Me.WandDecke.Text) < 150 Then
            MyWandstärke.Show()
        End If

        '------------------------------------------------------------------------------------------------------
        LinksS = CInt(Me.WandLinks.Text) / 1000
        ' The thickness is converted from mm to m, and the R-value text is divided by 1000 as set
        ' by the material handlers.
        LinksRWert = CInt(Me.RWertLinks.Text) / 1000
        ' For example, 100 mm with "025" gives 1 / (0.1/0.025 + 0.13 + 0.04) = 1/4.17 ≈ 0.2398.
        LinksK = 1 / (LinksS / LinksRWert + 0.13 + 0.04)
        LinksT = TempLinks.Text
        ' For example, Breite 10, Höhe 4, 30 °C outside and −20 °C inside give 40 × 0.2398 × 50 ≈
        ' 480 Watt.
        Dim Linkseis As Double = Breite * Höhe * LinksK * (LinksT - Lagertemperatur)
        ' Plain assignment clears the previous run; each later row appends one line to both boxes
        ' so labels and values stay aligned.
        Ausgabe1.Text = "Wand (links)  :  "
        Ausgabe11.Text = CInt(Linkseis) & " Watt"
        Dim Zwischensumme As Double = Linkseis
        '------------------------------------------------------------------------------------------------------
        RechtsS = CInt(Me.WandBreite.Text) / 1000
        RechtsRWert = CInt(Me.RWertBreite.Text) / 1000
        RechtsK = 1 / (RechtsS / RechtsRWert + 0.13 + 0.04)
        RechtsT = TempBreite.Text


        ' The right wall uses the same area Breite × Höhe as the left.
        Dim Rechtseis As Double = Breite * Höhe * RechtsK * (RechtsT - Lagertemperatur)
        Ausgabe1.Text = Ausgabe1.Text & vbNewLine & "Wand (rechts) :  "
        Ausgabe11.Text = Ausgabe11.Text & vbNewLine & CInt(Rechtseis) & " Watt"
        Zwischensumme = Zwischensumme + Rechtseis

        '-----------------------------------------------------------------------------------------------------
        VorderS = CInt(Me.WandVorder.Text) / 1000
        VorderRWert = CInt(Me.RWertVorder.Text) / 1000
        VorderK = 1 / (VorderS / VorderRWert + 0.13 + 0.04)
        VorderT = TempVorder.Text
        ' The front and back walls use Tiefe × Höhe.
        Dim Vordereis As Double = Tiefe * Höhe * VorderK * (VorderT - Lagertemperatur)
        Ausgabe1.Text = Ausgabe1.Text & vbNewLine & "Wand (vorne)  :  "
        Ausgabe11.Text = Ausgabe11.Text & vbNewLine & CInt(Vordereis) & " Watt"
        Zwischensumme = Zwischensumme + Vordereis
        '-----------------------------------------------------------------------------------------------------
        HintenS = CInt(Me.WandHinten.Text) / 1000
        HintenRWert = CInt(Me.RWertHinten.Text) / 1000
        HintenK = 1 / (HintenS / HintenRWert + 0.13 + 0.04)
        HintenT = TempHinten.Text
        Dim Hinteneis As Double = Tiefe * Höhe * HintenK * (HintenT - Lagertemperatur)
        Ausgabe1.Text = Ausgabe1.Text & vbNewLine & "Wand (hinten) :  "
        Ausgabe11.Text = Ausgabe11.Text & vbNewLine & CInt(Hinteneis) & " Watt"
        Zwischensumme = Zwischensumme + Hinteneis
        '-----------------------------------------------------------------------------------------------------
        DeckeS = CInt(Me.WandDecke.Text) / 1000
        DeckeRWert = CInt(Me.RWertDecke.Text) / 1000
        ' The ceiling uses the horizontal coefficient 0.17 instead of 0.13.
        DeckeK = 1 / (DeckeS / DeckeRWert + 0.17 + 0.04)
        DeckeT = TempDecke.Text
        Dim Deckeeis As Double = Tiefe * Breite * DeckeK * (DeckeT - Lagertemperatur)
        Ausgabe1.Text = Ausgabe1.Text & vbNewLine & "Decke         :  "
        Ausgabe11.Text = Ausgabe11.Text & vbNewLine & CInt(Deckeeis) & " Watt"
        Zwischensumme = Zwischensumme + Deckeeis
        '-----------------------------------------------------------------------------------------------------
        UnteS = CInt(Me.WandUnten.Text) / 1000
        UnteRWert = CInt(Me.RWertUnten.Text) / 1000

        ' The floor uses 0.13 plus the 0.08 floor coefficient instead of the air coefficient 0.04.
        UnteK = 1 / (UnteS / UnteRWert + 0.13 + 0.08)
        UnteT = TempUnten.Text
        Dim Unteneis As Double = Tiefe * Breite * UnteK * (UnteT - Lagertemperatur)
        Ausgabe1.Text = Ausgabe1.Text & vbNewLine & "Boden         :  "
        Ausgabe11.Text = Ausgabe11.Text & vbNewLine & CInt(Unteneis) & " Watt"
        Zwischensumme = Zwischensumme + Unteneis
        ' S1 is used again by Berechnung3 for the defrost share.
        S1 = CInt(Zwischensumme)
        Ausgabe1.Text = Ausgabe1.Text & vbNewLine & "        Summe :  "
        Ausgabe11.Text = Ausgabe11.Text & vbNewLine & CInt(Zwischensumme) & " Watt"
    End Sub
#End Region

#Region "Berechnung 2_Kühlung der Ware"

    ''' <summary>
    ''' Splits the cooling of the goods into cooling down to the freezing point, freezing, and
    ''' cooling below it; which parts apply depends on where the entry and storage temperatures lie
    ''' relative to the freezing point. The sum goes to S2.
    ''' </summary>
    Sub Berechnung2()
        'BEGIN Variablendefinitionen------------------------------------------
        Dim Spreizung2 As Double
        Dim Spreizung1 As Double
        Dim Leistung2 As Double
        Dim Leistung1 As Double
        Dim Gefrierleistung As Double

        Dim Lagertemperatur As Integer
        Dim Einbringtemperatur As Integer
        Dim Gefrierpunkt As Double
        Dim Wärmemasse As Double
        Dim KvG As Double
        Dim iKgG As Double
        Dim inKgG As Double
        'END Variablendefinitionen------------------------------------------

        Lagertemperatur = CInt(Me.Lagertemperatur.Text)
        Einbringtemperatur = CInt(Me.Einbringtemperatur.Text)
        ' Unlike the dimensions, CDbl does not round here, so all decimals are kept.
        Gefrierpunkt = CDbl(Me.Gefrierpunkt.Text * 10) / 10
        ' The mass in EingabeMasse is divided by 24 before use.
        Wärmemasse = Me.EingabeMasse.Text / 24

        KvG = Me.WKvG.Text
        iKgG = CDbl(Me.WKG.Text * 100) / 100
        inKgG = CDbl(Me.WKnG.Text * 100) / 100

        ' This is only a warning; the calculation continues with the given values.
        If Lagertemperatur > Einbringtemperatur Then
            MessageBox.Show("Lagertemperatur größer als Einbringtemperatur", "Fehler !!!")
        End If

        ' The goods arrive above the freezing point and are stored below it, so both the cooling
        ' to the freezing point and the freezing power apply.
        If Einbringtemperatur > Gefrierpunkt And Lagertemperatur < Gefrierpunkt Then
            Spreizung1 = Einbringtemperatur - Gefrierpunkt
            ' Dividing by 3.6 turns kJ per hour into watts. For example, spread 22 K, 100, KvG 3.5
            ' give 7700 / 3.6 ≈ 2139 W.
            Leistung1 = Spreizung1 * Wärmemasse * KvG / 3.6
            Gefrierleistung = Wärmemasse * iKgG / 3.6
        End If

        ' Entry and storage temperatures both lie above the freezing point, so only the cooling
        ' from entry to storage applies and there is no freezing power.
        If Einbringtemperatur > Gefrierpunkt And Lagertemperatur >= Gefrierpunkt Then
            Spreizung1 = Einbringtemperatur - Lagertemperatur
            Leistung1 = Spreizung1 * Wärmemasse * KvG / 3.6
        End If

        ' Below the freezing point, the spread starts at the freezing point, or at the entry
        ' temperature when the goods arrive already frozen.
        If Lagertemperatur < Gefrierpunkt Then
            ' For example, freezing point −2 and storage −20 give 18 K; with 100 and inKgG 1.8
            ' that is 3240 / 3.6 = 900 W. Goods already frozen on entry get only this part.
            Spreizung2 = Math.Min(Einbringtemperatur, Gefrierpunkt) - Lagertemperatur
            Leistung2 = Spreizung2 * Wärmemasse * inKgG / 3.6
        End If


        'Spreizung1
        Ausgabe2.Text = ""
        ' Spread rows appear only when they are non-zero, but the four power rows always appear;
        ' each row adds one line to both boxes.
        Ausgabe22.Text = ""
        If Spreizung1 <> 0 Then
            Ausgabe22.Text = vbNewLine & CInt(Spreizung1) & " Kelvin"
            Ausgabe2.Text = vbNewLine & "Spreizung vor Gefrierpunkt :  "
        End If
        'Spreizung 2
        If Spreizung2 <> 0 Then
            Ausgabe22.Text = Ausgabe22.Text & vbNewLine & CInt(Spreizung2) & " Kelvin"
            Ausgabe2.Text = Ausgabe2.Text & vbNewLine & "Spreizung nach Gefrierpunkt:  "
        End If

        Ausgabe2.Text = Ausgabe2.Text & vbNewLine & "Leistung vor Gefrierpunkt  :  "
        Ausgabe2.Text = Ausgabe2.Text & vbNewLine & "Gefrierleistung            :  "
        Ausgabe2.Text = Ausgabe2.Text & vbNewLine & "Leistung nach Gefrierpunkt :  "
        Ausgabe2.Text = Ausgabe2.Text & vbNewLine & "                   Summe   :  "
        ' For example, 2138.9 + 6944.4 + 900 ≈ 9983 W; parts whose case did not apply stay 0.
        S2 = CInt(Leistung1 + Gefrierleistung + Leistung2)
        Ausgabe22.Text = Ausgabe22.Text & vbNewLine & CInt(Leistung1) & " Watt"
        Ausgabe22.Text = Ausgabe22.Text & vbNewLine & CInt(Gefrierleistung) & " Watt"
        Ausgabe22.Text = Ausgabe22.Text & vbNewLine & CInt(Leistung2) & " Watt"
        Ausgabe22.Text = Ausgabe22.Text & vbNewLine & S2 & " Watt"


    End Sub
#End Region

#Region "Berechnung 3"

    ''' <summary>
    ''' Adds the loads from people, lighting, door openings, other loads and defrost, and stores the
    ''' sum in S3; it must run after Berechnung1 and Berechnung2.
    ''' </summary>
    Sub Berechnung3()
        'BEGIN Variablendefinitionen------------------------------------------
        Dim Personen As Integer
        Dim Kälteleistung As Integer
        Dim Spreizung As Integer
        Dim mWärmeeintrag As Double
        Dim Wärmeeintrag As Double
        Dim Türlast As Double
        Dim Abtauleistung As Integer
        Dim kAnzahl As Integer
        Dim kLastn As Double
        Dim kLasten As Integer
        Dim kAbtauh As Integer
        Dim Höhe As Double
        Dim Breite As Double
        Dim Tiefe As Double

        Dim Beleuchtung As Integer
        Dim Lagertemperatur As Integer
        Dim Einbringtemperatur As Integer

        Dim Volumen As Double
        Dim Sonstige As Integer

        'END Variablendefinitionen------------------------------------------

        'berechnung Personen
        Personen = CInt(Me.Personenanzahl.Text)   'Anzahl Personen multipliziert
        ' Each person counts as 95 W.
        Kälteleistung = Personen * 95             '95 Watt Kälteleistung

        Beleuchtung = CInt(Me.Beleuchtung.Text)

        kAnzahl = CInt(Me.Türöffnungen.Text)

        ' bestimmung des Volumens 
        Breite = CDbl(Me.Breite.Text)
        ' These dimensions are not rounded, unlike in Berechnung1 and NettoNutzfläche.
        Tiefe = CDbl(Me.Länge.Text)
        Höhe = CDbl(Me.Höhe.Text)

        Einbringtemperatur = CInt(Me.Einbringtemperatur.Text)
        Lagertemperatur = CInt(Me.Lagertemperatur.Text)
        ' The spread uses the entry temperature of the goods, not the wall temperatures.
        Spreizung = Einbringtemperatur - Lagertemperatur

        Volumen = Tiefe * Breite * Höhe


        'berechnung der Türöffnungen
        mWärmeeintrag = Volumen * 5
        kLasten = kAnzahl * 5
        ' "/" divides as floating point, so 6 openings give 30/60 = 0.5, not 0.
        kLastn = kLasten / 60
        Wärmeeintrag = mWärmeeintrag * kLastn
        ' For example, volume 800 with 12 openings gives 4000 × 1 × 1.2 × 0.334 × 40 / 24 = 2672 W
        ' at a 40 K spread.
        Türlast = Wärmeeintrag * 1.2 * 0.334 * Spreizung / 24

        Sonstige = CInt(Me.SonstigeLasten.Text)

        'berechnung der Abtauheizung
        kAbtauh = CInt(Me.Abtauheizung.Text)


        ' Defrost is a percentage of all loads including S1 and S2. For example, (190 + 200 + 2672
        ' + 0 + 2000 + 9983) × 10 % = 1504.5, which CInt rounds to even, giving 1504.
        Abtauleistung = CInt((Kälteleistung + Beleuchtung + Türlast + Sonstige + S1 + S2) * kAbtauh / 100)
        ' S3 does not include S1 and S2; they enter only through the defrost share. For example,
        ' 190 + 200 + 2672 + 0 + 1504 = 4566.
        S3 = CInt(Kälteleistung + Beleuchtung + Türlast + Sonstige + Abtauleistung)

        ' Labels and values start with the same blank line, so the rows in both boxes line up.
        Ausgabe3.Text = vbNewLine & "Personen        :"
        Ausgabe3.Text = Ausgabe3.Text & vbNewLine & "Beleuchtung     :"
        Ausgabe3.Text = Ausgabe3.Text & vbNewLine & "Abtauheizung    :"
        Ausgabe3.Text = Ausgabe3.Text & vbNewLine & "Türöffnungen    :"
        Ausgabe3.Text = Ausgabe3.Text & vbNewLine & "Sonstige Lasten :"
        Ausgabe3.Text = Ausgabe3.Text & vbNewLine & "          Summe :"

        Ausgabe33.Text = vbNewLine & Kälteleistung & " Watt"
        Ausgabe33.Text = Ausgabe33.Text & vbNewLine & Beleuchtung & " Watt"
        Ausgabe33.Text = Ausgabe33.Text & vbNewLine & Abtauleistung & " Watt"
        Ausgabe33.Text = Ausgabe33.Text & vbNewLine & CInt(Türlast) & " Watt"
        Ausgabe33.Text = Ausgabe33.Text & vbNewLine & Sonstige & " Watt"
        Ausgabe33.Text = Ausgabe33.Text & vbNewLine & S3 & " Watt"
    End Sub

#End Region

#End Region

End Class
