' Tests über New HoehenKurve() wie bei einem Aufrufer
Public Class HoehenKurveTests

    'Individuelle Höhenkurve aus Probebäumen
    <Fact>
    Public Sub IndividuelleHK_ZweiBaeume()
        Dim hk As IfvaHoehenkurven = New HoehenKurve()
        Assert.True(hk.SetIndividuelleHK({20.0F, 25.0F}, {20, 40}))
        Assert.Equal(20.0F, hk.GetHoehe_m(20), 3)
        Assert.Equal(23.2F, hk.GetHoehe_m(30), 3)
        Assert.Equal(25.0F, hk.GetHoehe_m(40), 3)
    End Sub

    'Bäume ohne positiven BHD zählen nicht mit
    <Fact>
    Public Sub IndividuelleHK_BaumOhneBhdZaehltNicht()
        Dim hk As New HoehenKurve()
        Assert.True(hk.SetIndividuelleHK({20.0F, 50.0F, 25.0F}, {20, 0, 40}))
        Assert.Equal(23.2F, hk.GetHoehe_m(30), 3)
    End Sub

    'Ein einzelner Probebaum oder lauter gleiche BHD ergeben keine Regressionslinie: FALSE, Koeffizienten bleiben 0
    <Fact>
    Public Sub IndividuelleHK_EinBaumErgibtFalse()
        Dim hk As New HoehenKurve()
        Assert.False(hk.SetIndividuelleHK({18.0F}, {22}))
        Assert.Equal(0.0F, hk.GetHoehe_m(30))
        Assert.False(New HoehenKurve().SetIndividuelleHK({20.0F, 22.0F, 24.0F}, {11, 11, 11}))
    End Sub

    'Einhängepunkt der Einheitshöhenkurve aus Probebäumen
    <Fact>
    Public Sub EinhaengepunktEHK_ZweiBaeume()
        Dim hk As New HoehenKurve()
        Dim dg_cm As Single
        Dim hg_m As Single
        hk.EinhaengepunktEHK(1, {20.0F, 25.0F}, {20, 40}, dg_cm, hg_m)
        Assert.Equal(31.62F, dg_cm, 2)
        hk.SetEinheitsHoehenkurve(1, dg_cm, hg_m)
        Assert.Equal(22.5F, hk.GetHoehe_m(30), 3)
    End Sub

    'Ein Baum: dessen BHD und Höhe; Bäume ohne Höhe zählen nicht mit
    <Fact>
    Public Sub EinhaengepunktEHK_EinBaumMitHoehe()
        Dim hk As New HoehenKurve()
        Dim dg_cm As Single
        Dim hg_m As Single
        hk.EinhaengepunktEHK(1, {24.0F, 0.0F}, {35, 50}, dg_cm, hg_m)
        Assert.Equal(35.0F, dg_cm, 3)
        Assert.Equal(24.0F, hg_m, 3)
    End Sub

    'Einheitshöhenkurve einer Baumartengruppe
    <Fact>
    Public Sub EinheitsHoehenkurve_Gruppe1()
        Dim hk As New HoehenKurve()
        hk.SetEinheitsHoehenkurve(1, 30, 25)
        Assert.Equal(20.2F, hk.GetHoehe_m(20), 3)
        Assert.Equal(25.0F, hk.GetHoehe_m(30), 3)
    End Sub

    'Fehlerwert -1: ohne Höhenkurve, dg bis 6 cm, hg bis 1 m, nach EinhaengepunktEHK
    <Fact>
    Public Sub GetHoehe_m_Fehlerwert()
        Dim hk As New HoehenKurve()
        Dim dg_cm As Single
        Dim hg_m As Single
        Assert.Equal(-1.0F, hk.GetHoehe_m(30))
        hk.SetEinheitsHoehenkurve(1, 6, 25)
        Assert.Equal(-1.0F, hk.GetHoehe_m(30))
        hk.SetEinheitsHoehenkurve(1, 30, 1)
        Assert.Equal(-1.0F, hk.GetHoehe_m(30))
        hk.SetEinheitsHoehenkurve(1, 30, 25)
        hk.EinhaengepunktEHK(1, {20.0F, 25.0F}, {20, 40}, dg_cm, hg_m)
        Assert.Equal(-1.0F, hk.GetHoehe_m(30))
    End Sub

    'Höhenstufe eines Bestandes
    <Fact>
    Public Sub HoehenStufe_Gruppe1()
        Dim hk As New HoehenKurve()
        Assert.Equal(4, hk.GetHoehenStufe(1, 30, 20))
        Assert.Equal(3, hk.GetHoehenStufe(1, 30, 22.5F))
        Assert.Equal(2, hk.GetHoehenStufe(1, 30, 25))
        Assert.Equal(1, hk.GetHoehenStufe(1, 30, 30))
    End Sub

    'Eine Höhe genau auf der Grenze fällt in die höhere Stufennummer
    <Fact>
    Public Sub HoehenStufe_AufDerGrenze()
        Dim hk As New HoehenKurve()
        Assert.Equal(4, hk.GetHoehenStufe(1, 30, 21.9F))
        Assert.Equal(3, hk.GetHoehenStufe(1, 30, 23.7F))
        Assert.Equal(2, hk.GetHoehenStufe(1, 30, 28.4F))
    End Sub

    'BHD unter 11 cm und über 90 cm wird auf 11..90 begrenzt
    <Fact>
    Public Sub HoehenStufe_BhdBegrenzt()
        Dim hk As New HoehenKurve()
        Assert.Equal(3, hk.GetHoehenStufe(1, 5, 12))
        Assert.Equal(3, hk.GetHoehenStufe(1, 95, 36))
    End Sub

    'Höhe aus der Höhenstufentafel
    <Fact>
    Public Sub HgESTFormigkeit_Gruppe1()
        Dim hk As New HoehenKurve()
        Assert.Equal(13.8F, hk.GetHgESTFormigkeit_m(1, 11, 2), 3)
    End Sub

    'Stufe 0 gilt als 2; über 90 cm der Wert bei 90 cm; unter 11 cm 1 m je fehlendem cm weniger
    <Fact>
    Public Sub HgESTFormigkeit_StufeNullUndBhdGrenzen()
        Dim hk As New HoehenKurve()
        Assert.Equal(26.05F, hk.GetHgESTFormigkeit_m(1, 30, 0), 3)
        Assert.Equal(41.3F, hk.GetHgESTFormigkeit_m(1, 95, 2), 3)
        Assert.Equal(11.8F, hk.GetHgESTFormigkeit_m(1, 8.6F, 2), 3)
    End Sub

End Class
