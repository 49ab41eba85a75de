Class Form1

    Private Sub endeButton_Click(sender As Object, e As EventArgs) Handles endeButton.Click

        End

    End Sub

    Private Sub rechnenButton_Click(sender As Object, e As EventArgs) Handles rechnenButton.Click

        'Vorauswahl zurück setzen

        pfBox.Text = ""
        uHBox.Text = ""

        'Variablen definieren

        Dim Wellenlength, f, sg, vk, el, eh, wll As Double

        'Daten aus der Eingabemaske abholen

        Dim d, l As Double 'Dicke und Länge deklarieren, da manche Taschenrechner den Dezimaltrenner bei der Umwandlung Text> double verschlucen
        Try
            f = Convert.ToDouble(fBox.Text) 'Frequenz aus Text in Double wandeln, da Textfelder umgewandelt werden müssen 
            d = Convert.ToDouble(dBox.Text) 'Dicke, siehe darüber
            ' The height from hBox is read later, and only for antennas under Lambda/8.
            l = Convert.ToDouble(lBox.Text) 'Länge, siehe darüber
        Catch ex As FormatException
            MessageBox.Show("keine Zahl, bitte neue Eingabe")
            Exit Sub
        End Try

        'Formelm ausrechen

        Wellenlength = 300 / f 'Wellenlänge dimensionslos
        ' Length is in m and thickness in mm, so 1000 matches the units: 3 m and 10 mm give 300.
        sg = l / d * 1000 'Sclankheitsfaktor
        wlBox.Text = Convert.ToString(Math.Round(Wellenlength, 3)) 'Wellenlänge mit drei Nachkommastellen in obree Bos schreiben in Text umgewandelt
        slgBox.Text = Convert.ToString(sg)

        'Verkürzungsfaktor

        If sg >= 2 And sg <= 8 Then     'untere Grenze 2...8
            ' This equals 1/sqrt(sg): sg = 4 gives 0.5.
            vk = sg ^ (-0.25) / sg ^ 0.25
        End If
        If sg > 8 And sg <= 300 Then    '8...300
            vk = sg ^ 0.02 / (1.145 - 2.5 / sg)
        End If
        If sg > 300 Then  '> 300
            vk = (sg - 9) / sg
        End If
        If sg < 2 Then
            MessageBox.Show("Strahler viel zu dick, neue Abmessung wählen")
            Exit Sub
        End If
        vk = Math.Round(vk, 3) 'mit drei Nachkommastellen
        vkBox.Text = Convert.ToString(vk) 'Verkürzungsfaktor in Text umgewandelt


        'Strahler elektrische Länge

        el = l / vk
        el = Math.Round(el, 3) 'mit drei Nachkommastellen
        elBox.Text = Convert.ToString(el) 'elektr. Stahlerläng[deklariert in eine Text umgewandelt


        'Wellenwiderstand

        wll = 60 * Math.Log(1.15 * sg)
        wll = Math.Round(wll, 2) 'mit zwei Nacjkommastellen
        wllBox.Text = Convert.ToString(wll) 'Welleneiderstand umgewadelt



        'Induktivität des Viertelresonanzschwingkreises zm Schwingbetrieb
        Dim eind As Double
        eind = 1.113 * l / 2 / Math.Log(1.15 * sg) * 100 'Sreifenantenne
        Dim lind As Double
        lind = l * Math.Log(1.15 * sg) / 5 'Drochtantenne
        lind = Math.Round(lind, 3)
        indTextBox.Text = Convert.ToString(lind)


        'Effektive Antennenhöhe

        eh = 150 / f / 3.14159
        eh = Math.Round(eh, 3) 'mit drei Nachkommastellen
        heBox.Text = Convert.ToString(eh) 'Effektive Antnnennhpe umgewandelt


        'Strahlungswiderstand

        Dim rs As Double
        Dim ad As Double
        ad = l / Wellenlength 'Antennnenlänge Wellenlänge Dimensionslos
        If ad >= 0 And ad < 0.3 Then
            ' 3 m at 81.301 m gives ad ≈ 0.0369 and rs ≈ 0.87 Ohm.
            rs = 640 * ad ^ 2 'Ohm               Wellenlänge kleiner als 0,3 mod und in ohm umgewandelt
        End If
        If ad >= 0.3 Then 'lambda halbe oder länger
            rs = Math.Exp(-0.7 * ad + 0.1) * (20 * Math.Sin(12.56637 * ad - 4.08407) + 10) + 45
        End If
        rs = Int(rs * 100 + 0.5) / 100 'Mit zwei Nachkommastllen
        rsBox.Text = Convert.ToString(rs) 'Strahlwiderstand
        eind = Int(eind * 10 + 0.5) / 10 'Mit einer Nachkommastelle

        'Blindwiderstand des Strahlers
        Dim xl As Double
        ' 6.2831853 is 2π. The tangent is positive while ad/vk is below 0.25 and negative between
        ' 0.25 and 0.5, so the sign of xl picks a coil or a capacitor below.
        xl = wll / 6.2831853 / f / Math.Tan(6.2831853 * ad / vk)
        xl = Math.Round(xl, 2)
        uHBox.Text = Convert.ToString(xl)

        'kapazitiver Verkürzungswiderstand bei Lambda/4 < l < 0,72 Lambda
        Dim pf As Double
        ' 9.869604 is π². Abs keeps the value positive for either sign of xl.
        pf = Math.Abs(250000.0 / xl / 9.869604 / f ^ 2) 'erst auf Lambda/4 verkürzen
        ' Adding 0.5 and truncating rounds positive values half up: 12.34 gives 12.3 and 12.35
        ' gives 12.4.
        pf = Int(pf * 10 + 0.5) / 10 'Bauteilwert nerechnen, runden mit 10 multiplizieren, abschneiden und durch 10, daher immer aufrunden
        pfBox.Text = Convert.ToString(pf) 'pf Text umwandeln

        'Verlustwiderstand

        Dim rv As Double
        rv = 1.0 + 0.1 * l + f ^ 0.125
        rv = Math.Round(rv, 1)
        rvBox.Text = Convert.ToString(rv) 'Text umwandeln


        'Fußpunktsimpedanz

        Dim rf As Double
        rf = rv + rs
        rfBox.Text = Convert.ToString(rf)


        'Antennengüte

        Dim q As Double
        q = wll / rf
        q = Math.Round(q, 2)
        qBox.Text = Convert.ToString(q)


        'SWR bei Anpassung an 50 Ohm

        Dim swr As Double
        ' Inverting values below 1 keeps the SWR at 1 or more: rf = 3.37 Ohm gives 14.84.
        swr = 50 / rf 'ss=rf/z0 bei z0=50
        If (swr < 1) Then
            swr = 1 / swr
        End If
        swr = Math.Round(swr, 2)
        swrBox.Text = Convert.ToString(swr)


        'Bandbreite -3db (Faktor 0.707 etwa 2 im Zähler)

        Dim bb As Double
        bb = f / q
        bb = Math.Round(bb, 3)
        bbBox.Text = Convert.ToString(bb)


        'obere und untere Frequenz

        Dim fu As Double
        fu = f - bb / 2
        fu = Math.Round(fu, 3)
        fuBox.Text = fu
        Dim fo As Double
        fo = f + bb / 2
        fo = Math.Round(fo, 3)
        foBox.Text = fo


        'Bandbreie in prozent

        Dim bb0 As Double
        bb0 = bb / f * 100
        bb0 = Math.Round(bb0, 2)


        'ausgeben der Antennenlänge

        Dim Lumf As Double
        Lumf = el / Wellenlength * 4 'in lambdahalbe
        ' Convert.ToInt16 rounds to the nearest whole number, and a tie goes to the even one: 0.5
        ' gives 0 and 1.5 gives 2.
        Lumf = Convert.ToInt16(Lumf)


        'vertikalantennenlänge nach sg

        Dim sl As Double
        Dim slv As Double
        sl = Math.Abs(xl * f)
        slv = Math.Sign(xl)


        'Berechnung und ausgabe abhängig von Antennenlänge

        If el < Wellenlength / 8 Then

            If slv = 1 Then
                meldeLabel.Visible = True
                ' A True comparison counts as -1, so subtracting it raises Lumf by one for each
                ' condition that holds.
                meldeLabel.Text = "Die Antenne ist kürzerl als " & Lumf - (el < 0.25 * Wellenlength) - (el > Wellenlength / 2) & " * Lambda /4" & vbCrLf & "und muss mit einer Verlängerungssule auf Resonanz gebracht werden." & vbCrLf & _
                    "Sie können jetzt wählen: Spule am Fußpunkt (H = 0) oder bei H < " & 0.8 * l & "m"
            End If


            Dim h As Double
            Try
                h = Convert.ToDouble(hBox.Text) 'Elbis-H in Höhe wandeln
            Catch ex As FormatException
                MessageBox.Show("keine Zahl, bitte neue Eingabe")
                Exit Sub
            End Try
            If h > 0.8 * l Then 'bei 0 bis 0.8 * l Höhe erlaubt
                MessageBox.Show("zu hoch, bitte neue Eingabe")
                Exit Sub
            End If
            If (h > 0) Then
                Dim uh As Double
                ' 1.570795 is π/2. At h = 0 the sine is 1 and uh equals xl. At h = 0.8 * l the
                ' sine is about 0.309, so uh is about 3.2 times xl.
                uh = Math.Round(xl / Math.Sin(1.570795 * (l - h) / l))
                pfLabel.Visible = False
                ' These stay hidden on later runs until a run ends with slv = -1.
                pfBox.Visible = False
                uHBox.Text = Convert.ToString(uh)
            End If

        End If

        If sl < 1 Then
            meldeLabel.Visible = True
            meldeLabel.Text = "Die Antenne ist " & Lumf & " * Lmbda/4 lang. Es werden keine Blindelemente zur " & vbCrLf & _
                "Verlängerung oder Verkürzung benötigt."
        End If

        If sl > 360 Then
            meldeLabel.Visible = True
            meldeLabel.Text = "Hochohmiger Lambda/2-Typ und kann so nicht niederohmig an ein Koax-Kabel abgepasst werden." & vbCrLf & _
                "Daher Die länge wenigstens um +/- " & Math.Round(0.05 * Wellenlength, 2) & " Meter kürzen. Neue, geänderte Daten eingeben."
        End If

        ' These two blocks run last and set the message, but keep the one set above for no
        ' reactance (sl < 1) or for the half-wave type (sl > 360, which a radiator under Lambda/8
        ' also reaches). If xl is exactly 0, Math.Sign gives 0 and neither block runs.
        If slv = -1 Then
            uHBox.Visible = False
            vlLabel.Visible = False
            pfBox.Visible = True
            pfLabel.Visible = True
            meldeLabel.Visible = True
            If sl >= 1 And sl <= 360 Then
                meldeLabel.Text = "Die Antenne ist " & Lumf & " * größer als Lambda/4 und muss kapazitiv verkürzt werden"
            End If
        End If

        If slv = 1 Then
            pfBox.Visible = False
            pfLabel.Visible = False
            uHBox.Visible = True
            vlLabel.Visible = True
            meldeLabel.Visible = True
            If sl >= 1 And (sl <= 360 Or el < Wellenlength / 8) Then
                meldeLabel.Text = "Die Antenne ist kürzerl als " & Lumf - (el < 0.25 * Wellenlength) - (el > Wellenlength / 2) & " * Lambda /4" & vbCrLf & "und muss mit einer Verlängerungssule auf Resonanz gebracht werden." & vbCrLf & _
                    "Sie können jetzt wählen: Spule am Fußpunkt (H = 0) oder bei H < " & 0.8 * l & "m"
            End If
        End If

    End Sub

End Class
