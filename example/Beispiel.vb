' Beispiel: Höhenkurven eines Bestandes aus festen Probebäumen
Module Beispiel

    Sub Main()
        Dim hoehen_m() As Single = {16.5F, 20.0F, 22.8F, 25.0F, 26.1F}
        Dim bhd_cm() As Integer = {15, 20, 30, 40, 48}
        Dim ba As Integer = 1
        Dim dg_cm As Single
        Dim hg_m As Single
        ' One object holds the current curve; each Set call replaces it, and GetHoehe_m reads the
        ' curve set last.
        Dim hk As IfvaHoehenkurven = New HoehenKurve()

        'Individuelle Höhenkurve
        If Not hk.SetIndividuelleHK(hoehen_m, bhd_cm) Then
            ' SetIndividuelleHK returns False when fewer than two trees have a positive BHD, or
            ' when all BHD are equal.
            Console.WriteLine("Keine Regressionslinie")
            Return
        End If
        Console.WriteLine("Individuelle Höhenkurve:")
        HoehenAusgeben(hk)

        'Einhängepunkt und Einheitshöhenkurve der Bestandesart
        hk.EinhaengepunktEHK(ba, hoehen_m, bhd_cm, dg_cm, hg_m)
        ' EinhaengepunktEHK only fills dg_cm and hg_m, and GetHoehe_m returns -1 until a curve is
        ' set again, so this call must follow it.
        hk.SetEinheitsHoehenkurve(ba, dg_cm, hg_m)
        Console.WriteLine("Einheitshöhenkurve Bestandesart {0}, dg {1:0.00} cm, hg {2:0.0} m:", ba, dg_cm, hg_m)
        HoehenAusgeben(hk)

        'Höhenstufe des Bestandes und Tafelhöhe der Stufe
        Dim mittBhd_cm As Single = 30.6F
        Dim mittHoehe_m As Single = 22.1F
        ' BHD is clamped to 11..90 cm, and a taller stand gets a lower step number.
        Dim stufe As Integer = hk.GetHoehenStufe(ba, mittBhd_cm, mittHoehe_m)
        Console.WriteLine("Höhenstufe bei {0} cm und {1} m: {2}", mittBhd_cm, mittHoehe_m, stufe)
        Console.WriteLine("Tafelhöhe der Stufe {0}: {1:0.0} m", stufe, hk.GetHgESTFormigkeit_m(ba, mittBhd_cm, stufe))
    End Sub

    'Höhen der zuletzt gesetzten Höhenkurve bei einigen BHD
    Sub HoehenAusgeben(ByVal hk As IfvaHoehenkurven)
        For Each d_cm As Single In {15, 25, 35, 45}
            Console.WriteLine("  BHD {0} cm: {1:0.0} m", d_cm, hk.GetHoehe_m(d_cm))
        Next
    End Sub

End Module
