Imports System.Math
''' <summary>
''' SetIndividuelleHK returns False when no regression line could be fitted, so callers must check
''' its result before relying on the individual curve. EinhaengepunktEHK returns dg_cm and hg_m by
''' reference, with the same names and units that SetEinheitsHoehenkurve takes as input.
''' </summary>
Public Interface IfvaHoehenkurven

    ''' <summary>
    ''' Berechnet die Höhe aus einer individuellen Höhenkurve auf der Grundlage der übergebenen Stammzahlverteilung.
    ''' </summary>
    ''' <param name="Hoehe_m">Alle Baumhöhen</param>
    ''' <param name="BHD_cm">Alle Baum-BHD</param>
    ''' <returns>TRUE=Individuelle Höhenkurve bestimmt. FALSE=Es konnte keine Regressionslinie gerechnet werden</returns>
    Function SetIndividuelleHK(ByVal Hoehe_m() As Single, ByVal BHD_cm() As Integer) As Boolean

    ''' <summary>
    ''' Ermittelt die EST-Schaftform-Höhe auf der Grundlage der ES-Höhenkurve in Abhängigkeit Bestandesalter, Formwert und mittlerem BHD des Bestandes
    ''' </summary>
    ''' <param name="baform">Bestandesalter</param>
    ''' <param name="mittBhd_cm">Mittlerer BHD</param>
    ''' <param name="Formstufe">Schaftform 1=Kiefer / 2=FI usw...</param>
    ''' <returns>System.Single</returns>
    Function GetHgESTFormigkeit_m(ByVal baform As Integer, _
                                  ByVal mittBhd_cm As Single, _
                                  ByVal Formstufe As Integer) As Single

    ''' <summary>
    ''' Ermittelt die Durchschnittshöhe auf der Grundlage Einheits- bzw. individueller Höhenkurve
    ''' </summary>
    ''' <param name="du_cm">Durchschnittsdurchmesser</param>
    ''' <returns>System.Single</returns>
    Function GetHoehe_m(ByVal du_cm As Single) As Single

    ''' <summary>
    ''' Ermittelt die Höhenstufe in Abhängigkeit einer Bestandesart und der Mittelwerte von BHD und Höhe 
    ''' </summary>
    ''' <param name="baHoehenstufe">Bestandesart (Laubholz oder Nadelholz)</param>
    ''' <param name="mittBhd_cm">Mittlerer BHD</param>
    ''' <param name="mittHoehe_m">Mittlere Höhe</param>
    ''' <returns>System.Int32</returns>
    Function GetHoehenStufe(ByVal baHoehenstufe As Integer, _
                            ByVal mittBhd_cm As Single, _
                            ByVal mittHoehe_m As Single) As Integer

    ''' <summary>
    ''' Ermittelt für eine Bestandesart den jeweiligen Einhängepunkt, indem der KOEFF 1 der Kreisbahn-Gleichung zugewiesen wird.
    ''' </summary>
    ''' <param name="ba">Bestandesart</param>
    ''' <param name="Hoehe_m">Alle Einzelbaumhöhe</param>
    ''' <param name="Bhd_cm">Alle Einzelbaum-BHD</param>
    ''' <param name="dg_cm">Ausgabe: Grundflächenmittelstamm-BHD in cm</param>
    ''' <param name="hg_m">Ausgabe: Grundflächenmittelstamm-Höhe (Lorey Höhe)</param>
    Sub EinhaengepunktEHK(ByVal ba As Integer, _
                          ByVal Hoehe_m() As Single, _
                          ByVal Bhd_cm() As Integer, _
                          ByRef dg_cm As Single, _
                          ByRef hg_m As Single)

    ''' <summary>
    ''' Ermittelt die Einheitshöhenkurve des BayWINF für alle gegebenen Hoehe_m / Bhd_cm Kombination anhand der Bestandesart (ba) und dem Grundflächenmittelstamm
    ''' </summary>
    ''' <param name="ba">Bestandesart</param>
    ''' <param name="dg_cm">Grundflächenmittelstamm</param>
    ''' <param name="hg_m">Höhe des Grundflächenmittelstammes</param>
    Sub SetEinheitsHoehenkurve(ByVal ba As Integer, _
                               ByVal dg_cm As Single, _
                               ByVal hg_m As Single)
End Interface
''' <summary>
''' Value type: assigning or passing an EHKurve copies all four fields, so changing a copy leaves
''' the stored curve unchanged. Being Friend, it is visible only inside this assembly and is not
''' part of the public interface.
''' </summary>
Friend Structure EHKurve
    Dim ba As Integer
    ''' <summary>
    ''' Per the EinhaengepunktEHK doc comment, this is the coefficient assigned for a stand type.
    ''' </summary>
    Dim koeff1 As Single
    Dim koeff2 As Single
    Dim koeff3 As Single
End Structure
