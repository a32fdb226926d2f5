' Turns a tree diameter into a height estimate and sorts stands into height stages. A caller first
' picks a curve: SetIndividuelleHK fits h = a * exp(b / d) to sample pairs, or EinhaengepunktEHK
' derives an anchor diameter and height from samples. Those two outputs match the parameters of
' SetEinheitsHoehenkurve, which selects a species-group curve through that anchor. GetHoehe_m
' dispatches on mHKtyp to the matching private formula and rounds to 0.1 m. GetHoehenStufe and
' GetHgESTFormigkeit_m read only the two constructor-filled tables and ignore the selected curve;
' group indices run 0 to 5 there and 0 to 10 for the curve coefficients.
Option Explicit On

' Klasse für den Zugriff auf die Hoehenkurven Alleinstehender Baeume
''' <summary>
''' Estimates tree heights from diameter at breast height with one of two curves. One is an
''' individual curve fitted to sample trees (SetIndividuelleHK). The other is the unit height curve
''' of a species group anchored at a reference point (SetEinheitsHoehenkurve). GetHoehe_m answers
''' with whichever was set last. The class also holds two lookup tables, filled in the constructor,
''' for height stages by group and diameter. All state lives in plain instance fields with no
''' locking.
''' </summary>
Public Class HoehenKurve
    Implements IfvaHoehenkurven

    ''' <summary>
    ''' Values stored in mHKtyp as a plain Integer. The field starts at 0, which matches neither
    ''' member, so GetHoehe_m falls through its Select Case and answers -1 until one of the two
    ''' setters has run. Each setter overwrites the field, so only the most recent choice counts.
    ''' Switching back to a curve used earlier needs its setter called again, although the fitted
    ''' coefficients stay in their fields meanwhile and the unit-curve anchor stays there too unless
    ''' EinhaengepunktEHK has cleared its height.
    ''' </summary>
    Private Enum HKTyp
        IndividuelleHK = 1
        EinheitsHK = 2
    End Enum


    'Koeffizienten der Einheitshoehenkurve AB 1983
    Private ehk(10) As EHKurve

    'Hoehenkurve als Tabelle zur Bestimmung der Hoehenstufe
    Private mHstufe(,,) As Single = New Single(5, 90, 4) {}
    ''' <summary>
    ''' Both tables are allocated as 6 x 91 x 5 Singles because VB array bounds are upper limits:
    ''' group 0..5, whole diameter 0..90 cm, column 0..4. Hoehenstufen writes only groups 1..5,
    ''' diameters 11..90 and columns 1..4, so every other cell keeps 0. Readers clamp the diameter
    ''' to 11..90 before indexing, but the group index is passed through unchecked: group 0 reads
    ''' zeros, and anything outside 0..5 raises IndexOutOfRangeException. ueberH holds the boundary
    ''' heights GetHoehenStufe compares against, and mHstufe the stage heights HDStufe_m returns.
    ''' </summary>
    Private ueberH(,,) As Single = New Single(5, 90, 4) {}

    'Private Variablen
    Private mHKtyp As Integer
    ''' <summary>
    ''' Multiplier a of the fitted curve h = a * exp(b / d), stored by SetIndividuelleHK already
    ''' exponentiated. When b is negative the curve rises with diameter and approaches a as d grows
    ''' large, because b / d then tends to 0. The field is 0 after construction and after a failed
    ''' or empty fit, and HoeheIndividHK_m then returns 0 for any nonzero diameter.
    ''' </summary>
    Private mIHKfa1 As Single
    ''' <summary>
    ''' Slope b of ln h against 1/d from the least-squares fit, kept as Single. HoeheIndividHK_m
    ''' divides it by the queried diameter. A diameter of 0 therefore gives b / 0 in Single
    ''' arithmetic, which is an infinity, not an exception; with a negative b the exponential of
    ''' that is 0, and the returned height is 0.
    ''' </summary>
    Private mIHKfa2 As Single
    ''' <summary>
    ''' Anchor diameter of the unit curve, copied unchanged by SetEinheitsHoehenkurve. EHK_Hoehe
    ''' answers -1 for anchors of 6 cm or less, so this limit is enforced only when a height is
    ''' queried, not when the value is stored.
    ''' </summary>
    Private mEHKdg As Single
    ''' <summary>
    ''' Anchor height of the unit curve. Besides SetEinheitsHoehenkurve, EinhaengepunktEHK writes it
    ''' too, setting it to 0 on every call. If the unit curve is selected at that moment, GetHoehe_m
    ''' answers -1 from then on, because EHK_Hoehe requires an anchor height above 1 m. That lasts
    ''' until SetEinheitsHoehenkurve stores a new height.
    ''' </summary>
    Private mEHKhg As Single
    ''' <summary>
    ''' Species group of the unit curve, used as the index into ehk each time a height is queried.
    ''' KoeffEHK fills indices 1 to 10. A value above 10 or below 0 is accepted when stored and
    ''' raises IndexOutOfRangeException only later, inside GetHoehe_m, and only once the other
    ''' inputs pass EHK_Hoehe's guard.
    ''' </summary>
    Private mEHKba As Integer
    Private mFORMdg As Single
    Private mFORMhmitt As Single
    Private mFORMba As Integer
    Private mFORMbaHradetzky As Integer

    'Kontruktor
    Public Sub New()
        ' Runs the Object base constructor, then fills both lookups. KoeffEHK and Hoehenstufen
        ' write separate arrays and read nothing, so their order does not matter. Both must finish
        ' before any getter is used, which holds because the constructor is the only caller. Since
        ' the arrays are instance fields, each HoehenKurve allocates and fills its own copy of all
        ' tables.
        MyBase.New()
        'Defaulteinstellung der Höhenkurve
        mHKtyp = 0
        'Koeffizienten der Einheitshoehenkurve AB 1983
        KoeffEHK()
        'Hoehenkurve als Tabelle zur Bestimmung der Hoehenstufe
        Hoehenstufen()

    End Sub

    ''' <summary>
    ''' Fits h = a * exp(b / d) by ordinary least squares on ln h against 1/d and makes that curve
    ''' the selected one. Hoehe_m(i) pairs with BHD_cm(i). The loop length comes from Hoehe_m, so
    ''' BHD_cm must be at least as long; otherwise an IndexOutOfRangeException escapes, since only
    ''' DivideByZeroException is caught. Returns False when the slope cannot be formed. It returns
    ''' True otherwise, including when no tree has a positive diameter, in which case both
    ''' coefficients stay 0.
    ''' </summary>
    Public Function SetIndividuelleHK(ByVal Hoehe_m() As Single, ByVal BHD_cm() As Integer) As Boolean Implements IfvaHoehenkurven.SetIndividuelleHK
        Dim i As Integer
        ' Count of trees that entered the sums. It is held as a Double because it enters the
        ' Double products of the normal equations and the final division for the intercept
        ' directly.
        Dim n As Double = 0.0#
        Dim x As Double
        Dim y As Double
        ' Running sums over the usable trees: S_1d is the sum of x, S_lnh the sum of y, S_1dq the
        ' sum of x squared and S_1dlnh the sum of x times y, with x = 1/d and y = ln h. They are
        ' locals that start at 0, so nothing carries over from an earlier fit.
        Dim S_1d As Double = 0.0#
        Dim S_lnh As Double = 0.0#
        Dim S_1dq As Double = 0.0#
        Dim S_1dlnh As Double = 0.0#
        Dim zaehler As Double
        Dim nenner As Double
        Dim blnNumIsOK As Boolean


        ' Only the DivideByZeroException handler sets this to False. Any other exception, such as
        ' an index error from mismatched arrays, leaves the method without a return value. In that
        ' case the cleared coefficients and the switch to the individual curve made before the Try
        ' remain in effect.
        blnNumIsOK = True

        ' The coefficients are cleared and mHKtyp is switched before any sample is read, so the
        ' previous fit is gone whatever happens next. After a failed or empty fit, the individual
        ' curve therefore stays selected with a = 0 and b = 0, and GetHoehe_m returns 0 for any
        ' nonzero diameter instead of heights from an older fit.
        mIHKfa1 = 0.0#
        mIHKfa2 = 0.0#

        'Basis für alle Regressionen ist die Transformierte Formel
        'Ho=exp(fa1+fa2*(1/BHD))
        mHKtyp = HKTyp.IndividuelleHK

        ' DivideByZeroException is the only exception handled, and it is raised explicitly inside
        ' this block. If Hoehe_m itself is Nothing, reading its Length throws
        ' NullReferenceException before the loop starts, and that exception reaches the caller.
        Try

            ' Two-tree example used in the comments that follow: diameters of 20 and 40 cm with
            ' heights of 20 and 25 m give x = 0.05 and 0.025 and y = 2.99573 and 3.21888. The sums
            ' are then S_1d = 0.075, S_1dq = 0.003125, S_lnh = 6.21461 and S_1dlnh = 0.230259.
            For i = 0 To Hoehe_m.Length - 1
                ' Trees with a diameter of 0 or less are skipped, which keeps 1/d finite. Heights
                ' enter the logarithm as given: a height of 0 contributes negative infinity and a
                ' negative height NaN, neither raising an exception. Unless the denominator test
                ' fires first, both coefficients then come out as NaN while the call still returns
                ' True.
                If BHD_cm(i) > 0 Then
                    ' The reciprocal diameter is used as the regressor, so large trees sit close
                    ' to x = 0. The intercept of the fit is therefore ln h at an infinitely large
                    ' diameter, which is why its exponential becomes the upper value a of the
                    ' curve.
                    x = 1.0# / BHD_cm(i)
                    y = Math.Log(Hoehe_m(i))
                    S_1d = S_1d + x
                    S_lnh = S_lnh + y
                    S_1dq = S_1dq + x * x
                    S_1dlnh = S_1dlnh + x * y
                    n = n + 1
                End If
            Next i

            ' One usable tree is enough to pass this test, but the slope needs at least two
            ' different diameters. With a single tree nenner = 1 * x² - x * x is exactly 0, and
            ' when all trees share one diameter it is 0 apart from rounding noise. Both raise
            ' DivideByZeroException below, so the call returns False with both coefficients
            ' still 0.
            If (n >= 1) Then
                'Einfache Regression
                ' Closed-form least-squares slope b = (n S(xy) - S(x) S(y)) / (n S(x²) - S(x)²)
                ' with x = 1/d and y = ln h. With the two-tree example: zaehler = 2 * 0.230259 -
                ' 0.075 * 6.21461 = -0.005578, nenner = 2 * 0.003125 - 0.075² = 0.000625, so b =
                ' about -8.93.
                zaehler = n * S_1dlnh - S_1d * S_lnh
                ' nenner equals n times the sum of squared deviations of x from their mean. In
                ' exact arithmetic it is never negative and reaches 0 only when every used
                ' diameter is the same; the relative test on the next line catches that case,
                ' including its rounding residue.
                nenner = n * S_1dq - S_1d * S_1d
                ' A Double division by 0 does not throw by itself but gives NaN, and a nenner of
                ' rounding noise gives an arbitrary slope, so both count as 0 here.
                If Math.Abs(nenner) <= n * S_1dq * 0.000000000001 Then Throw New System.DivideByZeroException()
                ' The slope is narrowed to Single here, and that rounded value, not the Double
                ' quotient, goes into the intercept on the next line. Intercept and slope thus
                ' agree with what HoeheIndividHK_m later uses. In the example b = -0.00557875 /
                ' 0.000625 = -8.926.
                mIHKfa2 = CType(zaehler / nenner, Single)
                ' The intercept c = (S_lnh - b * S_1d) / n is the mean of ln h minus b times the
                ' mean of 1/d, and a = exp(c) is stored in place of c. Example: (6.21461 + 8.926 *
                ' 0.075) / 2 = 3.44203, so a = 31.25. The curve 31.25 * exp(-8.926 / 40) gives
                ' 25.0 m and at 20 cm gives 20.0 m, so with two trees it runs exactly through
                ' both.
                mIHKfa1 = CType(Math.Exp((S_lnh - (mIHKfa2 * S_1d)) / n), Single)
            End If
        Catch ex As System.DivideByZeroException
            ' Reached with a single usable tree or with several trees of one diameter. The
            ' exception does not leave the method; the caller sees only the False result.
            blnNumIsOK = False
        End Try

        Return blnNumIsOK

    End Function

    ''' <summary>
    ''' Computes an anchor point for the unit curve from sample trees without selecting that curve.
    ''' dg_cm returns the quadratic mean diameter. hg_m returns the height the unit curve of group
    ''' ba must have at dg_cm so that it passes through the arithmetic mean diameter and mean height
    ''' of the sample. Apart from clearing mEHKhg, nothing here changes the instance, so a caller
    ''' stores the anchor by passing both results on to SetEinheitsHoehenkurve.
    ''' </summary>
    Public Sub EinhaengepunktEHK(ByVal ba As Integer, ByVal Hoehe_m() As Single, ByVal Bhd_cm() As Integer, ByRef dg_cm As Single, ByRef hg_m As Single) Implements IfvaHoehenkurven.EinhaengepunktEHK
        ' anz counts the trees that have both a positive diameter and a positive height; only
        ' those enter the three sums. The loop is bounded by Hoehe_m, so Bhd_cm must be at least
        ' as long.
        Dim anz As Integer = 0
        Dim mittBhd_cm As Single
        Dim mittHoehe_m As Single
        Dim i As Integer
        ' The sums are Singles. Bhd_cm(i) * Bhd_cm(i) is computed as an Integer product and
        ' widened only when it is added, which fits for any diameter below 46341 cm.
        Dim S_1d As Single = 0.0#
        Dim S_2d As Single = 0.0#
        Dim S_mh As Single = 0.0#

        For i = 0 To Hoehe_m.Length - 1
            ' Both a positive diameter and a positive height are required. A tree measured only
            ' for diameter, with height 0, therefore shifts neither the quadratic mean diameter
            ' nor the mean height.
            If (Bhd_cm(i) > 0) And (Hoehe_m(i) > 0.0#) Then
                anz = anz + 1
                S_1d = S_1d + Bhd_cm(i)
                S_2d = S_2d + Bhd_cm(i) * Bhd_cm(i)
                S_mh = S_mh + Hoehe_m(i)
            End If
        Next i

        ' This write is the only contact with instance state in this method. The anchor computed
        ' here reaches the instance only when a caller hands it to SetEinheitsHoehenkurve.
        mEHKhg = 0.0#

        Try
            ' A Single division by 0 gives NaN and does not throw by itself. With no counted tree
            ' dg_cm keeps its value and hg_m gets the error value 0.
            If anz = 0 Then Throw New System.DivideByZeroException()
            ' Quadratic mean diameter sqrt(sum of d squared / anz). With the trees 20 cm / 20 m
            ' and 40 cm / 25 m the sum is 2000, so dg_cm = sqrt(1000) = 31.62 cm, while the
            ' arithmetic mean is 30 cm and the mean height 22.5 m. dg_cm is never smaller than the
            ' arithmetic mean and equals it only when all diameters agree.
            dg_cm = CType(Math.Sqrt(S_2d / anz), Single)
            mittBhd_cm = CType(S_1d / anz, Single)
            mittHoehe_m = CType(S_mh / anz, Single)

        Catch ex As System.DivideByZeroException
        End Try

        ' With two or more trees the anchor height is solved by FnHg. In the example it searches
        ' the height hg at 31.62 cm for which the group curve anchored at (31.62, hg) gives 22.5 m
        ' at 30 cm. For groups whose factor F is negative there, the curve rises with diameter, so
        ' the result lies above 22.5 m.
        If anz > 1 Then
            'Einhaengepunkt Hohenh0 und bhd0 GrundflächenMittelStamm aus ungeordneten Werten
            'Hohenh0 und Durchmesserdg aus den Werten bestimmt
            hg_m = FnHg(ba, dg_cm, mittBhd_cm, mittHoehe_m)
        Else
            ' With exactly one tree the mean height is that tree's height and dg_cm its diameter,
            ' so the anchor is the tree itself and no search is needed. With no usable tree this
            ' assigns the 0 still held in mittHoehe_m.
            hg_m = mittHoehe_m
        End If

    End Sub

    ''' <summary>
    ''' Selects the unit curve and stores its group and anchor without any checks. EHK_Hoehe first
    ''' tests the values at query time. An anchor diameter of 6 cm or less, or an anchor height of 1
    ''' m or less, makes every GetHoehe_m call return -1. A group outside 0..10 makes the call throw
    ''' once the other inputs pass that test.
    ''' </summary>
    Public Sub SetEinheitsHoehenkurve(ByVal ba As Integer, ByVal dg_cm As Single, ByVal hg_m As Single) Implements IfvaHoehenkurven.SetEinheitsHoehenkurve

        'Die Einheitshoehenkurve der Baumart werd benutzt
        mHKtyp = HKTyp.EinheitsHK
        'die Übergabe in die Hoehenkurve
        mEHKba = ba
        mEHKdg = dg_cm
        mEHKhg = hg_m

    End Sub

    ''' <summary>
    ''' Returns the tabulated stage height for a group, a mean diameter and a stage via HDStufe_m.
    ''' Unlike GetHoehe_m it does not depend on which curve is selected, and a stage of 0 is read as
    ''' stage 2.
    ''' </summary>
    Public Function GetHgESTFormigkeit_m(ByVal baHoehenstufe As Integer, ByVal mittBhd_cm As Single, ByVal HoehenStufe As Integer) As Single Implements IfvaHoehenkurven.GetHgESTFormigkeit_m

        Return HDStufe_m(baHoehenstufe, mittBhd_cm, HoehenStufe)

    End Function

    ''' <summary>
    ''' Classifies a mean height into stage 1 to 4 for group baHoehenstufe and a mean diameter,
    ''' using the boundary heights in ueberH. Higher stage numbers stand for lower heights at the
    ''' same diameter. A height exactly on a boundary goes to the higher stage number because the
    ''' test is less than or equal.
    ''' </summary>
    Public Function GetHoehenStufe(ByVal baHoehenstufe As Integer, ByVal mittBhd_cm As Single, ByVal mittHoehe_m As Single) As Integer Implements IfvaHoehenkurven.GetHoehenStufe
        Dim stufe As Integer
        Dim x As Integer
        Dim i As Integer
        ' Clamping changes only the ByVal copy. Mean diameters below 11 cm use the 11 cm
        ' boundaries as they are, with no height correction. HDStufe_m, in contrast, lowers its
        ' table height by 1 m per centimetre below 11.
        If mittBhd_cm < 11.0# Then
            mittBhd_cm = 11.0#
        End If
        If mittBhd_cm > 90.0# Then
            mittBhd_cm = 90.0#
        End If

        ' The implicit Single-to-Integer conversion rounds to the nearest whole number, with ties
        ' going to the even number: 24.5 reads row 24 and 25.5 reads row 26. HDStufe_m rounds ties
        ' upward instead. Example: group 2 at 24.5 cm with 20 m reads the boundaries 24.4, 20.4
        ' and 18.8 from row 24.
        x = mittBhd_cm

        ' Tests the boundaries from column 3 back to column 1 and stops at the first one the
        ' height does not exceed. Continuing the example, 20 > 18.8 gives 3 for now, then 20 <=
        ' 20.4 fixes stage 3. A height above the column-1 boundary fails all three tests and ends
        ' as stage 1.
        For i = 3 To 1 Step -1
            If mittHoehe_m <= ueberH(baHoehenstufe, x, i) Then
                stufe = i + 1
                Exit For
            Else
                stufe = i
            End If
        Next i

        ' The loop runs at least once and assigns stufe on every pass, so the result always lies in
        ' 1..4.
        Return stufe

    End Function

    ''' <summary>
    ''' Height in metres at diameter du_cm from the curve selected last, rounded to 0.1 m. The
    ''' unit-curve anchor is read from the fields on every call, so changing it takes only a new
    ''' SetEinheitsHoehenkurve; the individual curve, however, needs a new fit.
    ''' </summary>
    Public Function GetHoehe_m(ByVal du_cm As Single) As Single Implements IfvaHoehenkurven.GetHoehe_m

        ' -1 is the answer while no curve has been selected, that is while mHKtyp still holds the
        ' 0 set in the constructor, or any other value outside the two enum members.
        GetHoehe_m = -1.0#

        Select Case mHKtyp
            Case HKTyp.IndividuelleHK
                GetHoehe_m = HoeheIndividHK_m(du_cm)
            Case HKTyp.EinheitsHK
                GetHoehe_m = HoeheEinheitsHK_m(mEHKba, du_cm, mEHKdg, mEHKhg)
        End Select

    End Function

#Region "Private Methoden"
    ''' <summary>
    ''' Rounds the unit-curve height to one decimal with Int(h * 10 + 0.5) * 0.1, which rounds
    ''' halves upward. Int floors, so the -1 that EHK_Hoehe returns for rejected inputs passes
    ''' through unchanged: -10 + 0.5 = -9.5, floored to -10, times 0.1 gives -1.0.
    ''' </summary>
    Private Function HoeheEinheitsHK_m(ByVal ba As Integer, ByVal du_cm As Single, ByVal dg As Single, ByVal hg As Single) As Single

        ' Example with group 1, anchor 30 cm / 25 m and d = 20 cm: EHK_Hoehe gives 20.161, times
        ' 10 plus 0.5 is 202.11, Int gives 202, and the result is 20.2 m. The product with 0.1 is
        ' a Double, narrowed back to Single by CType.
        Return CType(Int(EHK_Hoehe(ba, du_cm, dg, hg) * 10.0F + 0.5#) * 0.1, Single)

    End Function

    ''' <summary>
    ''' Evaluates a * exp(b / d) with the fitted coefficients and applies the same one-decimal,
    ''' half-up rounding as HoeheEinheitsHK_m.
    ''' </summary>
    Private Function HoeheIndividHK_m(ByVal du_cm As Single) As Single

        ' Example from the two-tree fit, a = 31.25 and b = -8.926, at 30 cm: exp(-0.29753) =
        ' 0.74265, and 31.25 * 0.74265 = 23.21, rounded to 23.2 m. Because this curve runs through
        ' both samples and rises with d, diameters between 20 and 40 cm give heights between 20
        ' and 25 m.
        Return CType(Int((mIHKfa1 * Math.Exp(mIHKfa2 / du_cm)) * 10.0# + 0.5#) * 0.1, Single)

    End Function

    ''' <summary>
    ''' Solves for the anchor height at dg_cm so that the unit curve of group ba, anchored there,
    ''' reaches hs_m at diameter ds_cm. The unknown is the anchor height, not a diameter, and the
    ''' function whose zero is sought is Ho_abw, the curve height at ds_cm minus hs_m. The result is
    ''' 0 when the search meets a flat secant.
    ''' </summary>
    Private Function FnHg(ByVal ba As Integer, ByVal dg_cm As Single, ByVal ds_cm As Single, ByVal hs_m As Single) As Single
        'einfachste Lösung, auch in der einfache Hoehenkurve
        'Löschung des SMA Gleichung 17.11.2010
        Dim h1 As Single
        Dim h2 As Single
        Dim h0 As Single
        Dim abw2 As Single
        Dim abw1 As Single
        Dim steigung As Single

        ' The starting pair lies at 50 and 120 percent of the target height and so brackets the
        ' target itself. When ds_cm is close to dg_cm, the curve height at ds_cm is close to the
        ' anchor height, so the answer is close to hs_m and the first secant lands near it.
        h1 = CType(hs_m * 0.5, Single)
        h2 = CType(hs_m * 1.2, Single)

        ' Only DivideByZeroException is caught, and it comes only from the explicit flat-secant
        ' check. Single arithmetic on extreme values produces infinities or NaN instead of
        ' exceptions, and those are not intercepted.
        Try
            ' Each pass draws the secant through (h1, abw1) and (h2, abw2), takes its zero h0 as the
            ' next estimate and moves the pair one step on. The loop ends when the curve misses
            ' the mean height at h0 by less than 0.01 m, or when the last step was shorter than
            ' 0.01 m. A trial height of 1 m or less makes Ho_abw return 0, which meets the first
            ' test, so h0 is returned as it stands in that case.
            Do
                ' Each pass evaluates Ho_abw afresh at both trial heights, and the Until clause
                ' evaluates it once more at h0, so one pass costs three curve evaluations.
                abw1 = Ho_abw(ba, dg_cm, h1, ds_cm, hs_m)
                ' abw1 and abw2 are the deviations at the older and the newer trial height.
                abw2 = Ho_abw(ba, dg_cm, h2, ds_cm, hs_m)
                ' Slope of the secant between the two trial heights. On the first pass h2 - h1 is
                ' 0.7 times hs_m, so for a positive target height the first denominator is never
                ' 0.
                steigung = (abw2 - abw1) / (h2 - h1)
                ' A flat secant, as when both trial heights give the deviation 0, has no zero.
                If steigung = 0 Then Throw New System.DivideByZeroException()
                ' Zero of the secant: h0 = h2 - abw2 / steigung. Example with ds_cm equal to dg_cm:
                ' the curve height at ds_cm is then exactly the trial height, so the deviation is
                ' h - hs_m, a line of slope 1. The first step gives abw1 = -0.5 hs, abw2 = 0.2 hs,
                ' steigung = 1 and h0 = 1.2 hs - 0.2 hs = hs_m, and the loop stops at once.
                h0 = h2 - abw2 / steigung
                ' The newer height becomes the older one and the secant zero becomes the newer
                ' one, so the next pass works from the last two estimates. The second stop test
                ' measures exactly this step.
                h1 = h2
                h2 = h0

            Loop Until (Math.Abs(Ho_abw(ba, dg_cm, h0, ds_cm, hs_m)) < 0.01) Or (Math.Abs(h2 - h1) < 0.01)

        Catch ex As System.DivideByZeroException
            ' This is also the result whenever dg_cm is 6 cm or less. EHK_Hoehe then rejects every
            ' trial height, Ho_abw gives 0 at both, the secant is flat and the exception lands
            ' here. EinhaengepunktEHK then returns an anchor height of 0.
            h0 = 0.0#
        End Try

        ' Returned unrounded; EinhaengepunktEHK hands it to its caller as hg_m.
        Return h0

    End Function

    ''' <summary>
    ''' Unit-curve height h = 1.3 + (hg - 1.3) * exp(F * (1/d - 1/dg)), with F = k1 + k2 * hg + k3 *
    ''' dg taken from ehk(ba). At d = dg the exponent is 0, so the curve passes exactly through the
    ''' anchor (dg, hg). With F negative, diameters below dg give heights below hg and larger ones
    ''' heights above it, and as d shrinks toward 0 the height tends to 1.3.
    ''' </summary>
    Private Function EHK_Hoehe(ByVal ba As Integer, ByVal d As Single, ByVal dg As Single, ByVal hg As Single) As Single
        ' -1 is the result when the diameter is 0 or less, the anchor diameter 6 cm or less, or
        ' the anchor height 1 m or less. The guard is evaluated before ehk(ba) is read, so an
        ' out-of-range group index throws only for inputs that pass it.
        EHK_Hoehe = -1.0#

        'wenn alle Eingabevariablen groesser 0 dann Höhe aus der Höhenkurve errechnen
        If (d > 0.0#) And (dg > 6.0#) And (hg > 1.0#) Then
            ': in Analogie zu HEGYI MOD. Kurvenverlauf verändert, Durchmesserkürzel d statt d/dg
            EHK_Hoehe = CType(1.3F + (hg - 1.3F) * Math.Exp((ehk(ba).koeff1 + ehk(ba).koeff2 * hg + ehk(ba).koeff3 * dg) * (1 / d - 1 / dg)), Single)
        End If

    End Function

    ''' <summary>
    ''' Deviation between the group curve and the target height: the curve is anchored at (dg_cm,
    ''' h_m) with trial height h_m, evaluated at ds_cm, and hs_m is subtracted. FnHg drives this
    ''' value to 0 by varying h_m alone.
    ''' </summary>
    Private Function Ho_abw(ByVal ba As Integer, ByVal dg_cm As Single, ByVal h_m As Single, ByVal ds_cm As Single, ByVal hs_m As Single) As Single

        Dim h0 As Single

        ' The arguments go into EHK_Hoehe in a different order from this method's parameters:
        ' ds_cm becomes the evaluated diameter d, and the trial height h_m becomes the anchor
        ' height hg.
        h0 = EHK_Hoehe(ba, ds_cm, dg_cm, h_m)

        ' Accepted curve heights always exceed 1.3 m, so this branch is skipped only for the -1 of
        ' rejected inputs. The function then returns its default value 0.
        If h0 > 0.0# Then 'Höhenkurvenwerte ok
            Ho_abw = h0 - hs_m
        End If

    End Function

    ''' <summary>
    ''' Looks up the tabulated stage height for a group, a mean diameter rounded to whole
    ''' centimetres, and a stage. Diameters are rounded half up and limited to 11..90 for the
    ''' lookup. Below 11 cm the height is then lowered by 1 m for each missing centimetre.
    ''' </summary>
    Private Function HDStufe_m(ByVal ba As Integer, ByVal mittBhd_cm As Single, ByVal formstufe As Integer) As Single
        Dim ix As Single
        Dim x As Single

        ' Stage 0 is read as stage 2. Other values go into the third index unchecked: 1 to 4 hold
        ' data, and anything above 4 or below 0 raises IndexOutOfRangeException.
        If (formstufe = 0) Then formstufe = 2
        ' Int(x + 0.5) rounds halves upward, so 24.5 becomes 25, whereas GetHoehenStufe turns 24.5
        ' into 24. For the negative diameters the clamp below catches, Int floors toward the more
        ' negative number.
        ix = CType(Int(mittBhd_cm + 0.5#), Single)
        x = ix
        ' x keeps the rounded but unclamped diameter for the correction below, while the clamp
        ' only picks the row. Every mean diameter from 89.5 cm up reads the 90 cm row with no
        ' adjustment.
        If ix < 11.0# Then ix = 11.0#
        If ix > 90.0# Then ix = 90.0#

        ' ix is a Single used as an array index. It holds a whole number here, so the implicit
        ' conversion selects that row exactly.
        HDStufe_m = mHstufe(ba, ix, formstufe)
        ' Example: group 1, mean diameter 8.4 cm, stage 0 gives ix = Int(8.9) = 8 and x = 8. The
        ' 11 cm row gives stage 2 = 13.8, minus 11 - 8 = 3, so the result is 10.8 m. Very small
        ' diameters can push the result below 0: group 2, stage 4 at 0 cm gives 9.43 - 11 = -1.57.
        If x < 11 Then
            HDStufe_m = HDStufe_m - (11.0F - x)
        End If

    End Function

#End Region


#Region "Hoehenkurve"
    ''' <summary>
    ''' Fills elements 1 to 10 of ehk with the three coefficients of each group's factor F = k1 + k2
    ''' * hg + k3 * dg used by EHK_Hoehe; element 0 is not assigned here. The coefficients enter
    ''' only through F, so two groups at the same anchor differ only in how steeply the curve bends
    ''' around it. At an anchor of 30 cm and 25 m, F is negative for all ten groups, ranging from
    ''' -13.70 to -7.32 as worked out next.
    ''' </summary>
    Private Sub KoeffEHK()
        '*******************************************************************************
        '
        '    Einheitshoehenkurve ANFORDERUNGSBOGEN Baumartengruppe AB 1983
        '
        '*******************************************************************************
        ehk(1).koeff1 = -7.364
        ' Group 1 at anchor 30 cm / 25 m: F = -7.364 + 0.16909 * 25 - 0.352179 * 30 = -13.702. At
        ' 20 cm the exponent is -13.702 * (1/20 - 1/30) = -0.2284, giving 1.3 + 23.7 * 0.7958 =
        ' 20.16 m. At 60 cm it is +0.2284, giving 1.3 + 23.7 * 1.2566 = 31.08 m.
        ehk(1).koeff2 = 0.16909
        ehk(1).koeff3 = -0.352179

        ' Group 2 at the same anchor: F = -7.4129 + 0.05366 * 25 - 0.245061 * 30 = -13.423, close
        ' to group 1. At 20 cm the height is 1.3 + 23.7 * exp(-0.2237) = 20.25 m, which
        ' HoeheEinheitsHK_m rounds to 20.2 m like group 1.
        ehk(2).koeff1 = -7.4129
        ehk(2).koeff2 = 0.05366
        ehk(2).koeff3 = -0.245061

        ' Group 3: k2 is negative, so F falls as the anchor height rises, unlike groups 1 and 2.
        ' At 30 cm / 25 m, F = -1.5144 - 0.0072 * 25 - 0.262232 * 30 = -9.561. Its smaller
        ' magnitude keeps heights off the anchor diameter closer to the anchor height than in
        ' groups 1 and 2.
        ehk(3).koeff1 = -1.5144
        ehk(3).koeff2 = -0.0072
        ehk(3).koeff3 = -0.262232

        ' Group 4 at 30 cm / 25 m: F = -9.0029 + 0.2343 * 25 - 0.238285 * 30 = -10.294. At 20 cm
        ' the exponent is -0.17157 and the factor 0.84234, so the height is 1.3 + 23.7 * 0.84234 =
        ' 21.26 m, about 1.1 m above group 1 at the same point.
        ehk(4).koeff1 = -9.0029
        ehk(4).koeff2 = 0.2343
        ehk(4).koeff3 = -0.238285

        ' Group 5: k2 is only 0.00056, so the anchor height barely moves F. At 30 cm / 25 m, F =
        ' -4.3306 + 0.014 - 5.1443 = -9.461, almost entirely from k1 and k3 * dg.
        ehk(5).koeff1 = -4.3306
        ehk(5).koeff2 = 0.00056
        ehk(5).koeff3 = -0.171477

        ' Group 6 at 30 cm / 25 m: F = -7.4241 + 0.38606 * 25 - 0.318215 * 30 = -7.319, the least
        ' negative of the ten groups at this anchor. At 20 cm, exp(-0.12198) = 0.88516 gives 1.3 +
        ' 23.7 * 0.88516 = 22.28 m, rounded to 22.3 m, the flattest of the ten there.
        ehk(6).koeff1 = -7.4241
        ehk(6).koeff2 = 0.38606
        ehk(6).koeff3 = -0.318215

        ' Group 7 at 30 cm / 25 m: F = -8.9262 + 5.93625 - 6.30738 = -9.297. Raising the anchor
        ' height to 35 m adds 10 * 0.23745 to F, giving -6.923, so in this group a taller anchor
        ' makes the curve flatter around it.
        ehk(7).koeff1 = -8.9262
        ehk(7).koeff2 = 0.23745
        ehk(7).koeff3 = -0.210246

        ' Group 8 at 30 cm / 25 m: F = -2.7517 - 0.01379 * 25 - 0.226959 * 30 = -9.905. Like group
        ' 3 it has a negative k2, so a taller anchor makes F slightly more negative and the curve
        ' slightly steeper.
        ehk(8).koeff1 = -2.7517
        ehk(8).koeff2 = -0.01379
        ehk(8).koeff3 = -0.226959

        ' Group 9 at 30 cm / 25 m: F = -3.3815 + 1.85925 - 9.22284 = -10.745. Moving the anchor
        ' diameter to 40 cm with the same height lowers F by 10 * 0.307428 to -13.819, so a wider
        ' anchor steepens the curve.
        ehk(9).koeff1 = -3.3815
        ehk(9).koeff2 = 0.07437
        ehk(9).koeff3 = -0.307428

        ' Group 10 has the largest k3 in magnitude of the ten (-0.401028), so each extra
        ' centimetre of anchor diameter lowers F by 0.401. At 30 cm / 25 m, F = -4.1113 + 6.148 -
        ' 12.03084 = -9.994.
        ehk(10).koeff1 = -4.1113
        ehk(10).koeff2 = 0.24592
        ehk(10).koeff3 = -0.401028
    End Sub

    ''' <summary>
    ''' Writes the two stage tables cell by cell: first mHstufe with the tabulated height of each
    ''' stage, then ueberH with the boundary heights between stages. Both use the same index triple
    ''' (group 1..5, whole diameter 11..90 cm, column 1..4), so a row of one table pairs with the
    ''' same row of the other. Cells outside these ranges keep the 0 from allocation.
    ''' </summary>
    Private Sub Hoehenstufen()
        '*****************************************************************************
        '
        '   Berechnung der Hoehenstufen für die Baumartengruppen
        '   Laubholz, österr Kiefer, Schwarzkiefer und Fichte, Tanne, Lärche und
        '   Sondernadelhölzer
        '
        '*****************************************************************************
        ' automatisch erzeugt von f20ersetz  version 1.1 vom 04. 12. 2004

        mHstufe(1, 11, 1) = 15.8
        ' Each block of four assignments is one row: group, diameter, then stage 1 to 4. In this
        ' first row the heights fall from 15.8 to 10.63 as the stage number rises, which fits
        ' GetHoehenStufe, where a higher stage number stands for a lower height.
        mHstufe(1, 11, 2) = 13.8
        mHstufe(1, 11, 3) = 12.1
        mHstufe(1, 11, 4) = 10.63

        mHstufe(1, 12, 1) = 17.0
        mHstufe(1, 12, 2) = 14.75
        mHstufe(1, 12, 3) = 12.9
        mHstufe(1, 12, 4) = 11.37

        mHstufe(1, 13, 1) = 17.93
        mHstufe(1, 13, 2) = 15.6
        mHstufe(1, 13, 3) = 13.65
        mHstufe(1, 13, 4) = 12.0

        mHstufe(1, 14, 1) = 18.87
        mHstufe(1, 14, 2) = 16.45
        mHstufe(1, 14, 3) = 14.4
        mHstufe(1, 14, 4) = 12.67

        mHstufe(1, 15, 1) = 19.83
        mHstufe(1, 15, 2) = 17.25
        mHstufe(1, 15, 3) = 15.1
        mHstufe(1, 15, 4) = 13.3

        mHstufe(1, 16, 1) = 20.8
        mHstufe(1, 16, 2) = 18.05
        mHstufe(1, 16, 3) = 15.8
        mHstufe(1, 16, 4) = 13.93

        mHstufe(1, 17, 1) = 21.63
        mHstufe(1, 17, 2) = 18.8
        mHstufe(1, 17, 3) = 16.45
        mHstufe(1, 17, 4) = 14.47

        mHstufe(1, 18, 1) = 22.37
        mHstufe(1, 18, 2) = 19.45
        mHstufe(1, 18, 3) = 17.05
        mHstufe(1, 18, 4) = 15.03

        mHstufe(1, 19, 1) = 23.1
        mHstufe(1, 19, 2) = 20.1
        mHstufe(1, 19, 3) = 17.6
        mHstufe(1, 19, 4) = 15.5

        mHstufe(1, 20, 1) = 23.97
        mHstufe(1, 20, 2) = 20.8
        mHstufe(1, 20, 3) = 18.2
        mHstufe(1, 20, 4) = 16.03

        mHstufe(1, 21, 1) = 24.57
        mHstufe(1, 21, 2) = 21.4
        mHstufe(1, 21, 3) = 18.75
        mHstufe(1, 21, 4) = 16.5

        mHstufe(1, 22, 1) = 25.33
        mHstufe(1, 22, 2) = 22.0
        mHstufe(1, 22, 3) = 19.25
        mHstufe(1, 22, 4) = 16.97

        mHstufe(1, 23, 1) = 25.97
        mHstufe(1, 23, 2) = 22.55
        mHstufe(1, 23, 3) = 19.75
        mHstufe(1, 23, 4) = 17.4

        mHstufe(1, 24, 1) = 26.6
        mHstufe(1, 24, 2) = 23.1
        mHstufe(1, 24, 3) = 20.2
        mHstufe(1, 24, 4) = 17.8

        mHstufe(1, 25, 1) = 27.23
        mHstufe(1, 25, 2) = 23.65
        mHstufe(1, 25, 3) = 20.7
        mHstufe(1, 25, 4) = 18.23

        mHstufe(1, 26, 1) = 27.73
        mHstufe(1, 26, 2) = 24.15
        mHstufe(1, 26, 3) = 21.15
        mHstufe(1, 26, 4) = 18.6

        mHstufe(1, 27, 1) = 28.37
        mHstufe(1, 27, 2) = 24.7
        mHstufe(1, 27, 3) = 21.6
        mHstufe(1, 27, 4) = 18.97

        mHstufe(1, 28, 1) = 28.9
        mHstufe(1, 28, 2) = 25.15
        mHstufe(1, 28, 3) = 22.0
        mHstufe(1, 28, 4) = 19.33

        mHstufe(1, 29, 1) = 29.43
        mHstufe(1, 29, 2) = 25.6
        mHstufe(1, 29, 3) = 22.4
        mHstufe(1, 29, 4) = 19.7

        mHstufe(1, 30, 1) = 29.97
        mHstufe(1, 30, 2) = 26.05
        mHstufe(1, 30, 3) = 22.8
        mHstufe(1, 30, 4) = 20.07

        mHstufe(1, 31, 1) = 30.5
        mHstufe(1, 31, 2) = 26.5
        mHstufe(1, 31, 3) = 23.2
        mHstufe(1, 31, 4) = 20.43

        mHstufe(1, 32, 1) = 31.03
        mHstufe(1, 32, 2) = 26.95
        mHstufe(1, 32, 3) = 23.55
        mHstufe(1, 32, 4) = 20.73

        mHstufe(1, 33, 1) = 31.43
        mHstufe(1, 33, 2) = 27.35
        mHstufe(1, 33, 3) = 23.95
        mHstufe(1, 33, 4) = 21.07

        mHstufe(1, 34, 1) = 31.97
        mHstufe(1, 34, 2) = 27.8
        mHstufe(1, 34, 3) = 24.3
        mHstufe(1, 34, 4) = 21.37

        mHstufe(1, 35, 1) = 32.4
        mHstufe(1, 35, 2) = 28.15
        mHstufe(1, 35, 3) = 24.65
        mHstufe(1, 35, 4) = 21.7

        mHstufe(1, 36, 1) = 32.8
        mHstufe(1, 36, 2) = 28.55
        mHstufe(1, 36, 3) = 25.0
        mHstufe(1, 36, 4) = 22.0

        mHstufe(1, 37, 1) = 33.23
        mHstufe(1, 37, 2) = 28.9
        mHstufe(1, 37, 3) = 25.3
        mHstufe(1, 37, 4) = 22.27

        mHstufe(1, 38, 1) = 33.63
        mHstufe(1, 38, 2) = 29.3
        mHstufe(1, 38, 3) = 25.65
        mHstufe(1, 38, 4) = 22.57

        mHstufe(1, 39, 1) = 34.07
        mHstufe(1, 39, 2) = 29.65
        mHstufe(1, 39, 3) = 25.95
        mHstufe(1, 39, 4) = 22.83

        mHstufe(1, 40, 1) = 34.5
        mHstufe(1, 40, 2) = 30.0
        mHstufe(1, 40, 3) = 26.25
        mHstufe(1, 40, 4) = 23.1

        mHstufe(1, 41, 1) = 34.93
        mHstufe(1, 41, 2) = 30.35
        mHstufe(1, 41, 3) = 26.55
        mHstufe(1, 41, 4) = 23.37

        mHstufe(1, 42, 1) = 35.23
        mHstufe(1, 42, 2) = 30.65
        mHstufe(1, 42, 3) = 26.85
        mHstufe(1, 42, 4) = 23.63

        mHstufe(1, 43, 1) = 35.67
        mHstufe(1, 43, 2) = 31.0
        mHstufe(1, 43, 3) = 27.15
        mHstufe(1, 43, 4) = 23.9

        mHstufe(1, 44, 1) = 36.1
        mHstufe(1, 44, 2) = 31.35
        mHstufe(1, 44, 3) = 27.4
        mHstufe(1, 44, 4) = 24.1

        mHstufe(1, 45, 1) = 36.4
        mHstufe(1, 45, 2) = 31.65
        mHstufe(1, 45, 3) = 27.7
        mHstufe(1, 45, 4) = 24.37

        mHstufe(1, 46, 1) = 36.7
        mHstufe(1, 46, 2) = 31.95
        mHstufe(1, 46, 3) = 27.95
        mHstufe(1, 46, 4) = 24.57

        mHstufe(1, 47, 1) = 37.03
        mHstufe(1, 47, 2) = 32.2
        mHstufe(1, 47, 3) = 28.2
        mHstufe(1, 47, 4) = 24.83

        mHstufe(1, 48, 1) = 37.47
        mHstufe(1, 48, 2) = 32.55
        mHstufe(1, 48, 3) = 28.45
        mHstufe(1, 48, 4) = 25.03

        mHstufe(1, 49, 1) = 37.77
        mHstufe(1, 49, 2) = 32.85
        mHstufe(1, 49, 3) = 28.75
        mHstufe(1, 49, 4) = 25.3

        ' HDStufe_m example in this row: group 1, mean diameter 49.6 cm, stage 2 gives Int(50.1) =
        ' 50 and returns 33.1 m. Stage 0 returns the same value, since 0 is read as stage 2.
        mHstufe(1, 50, 1) = 38.1
        mHstufe(1, 50, 2) = 33.1
        mHstufe(1, 50, 3) = 28.95
        mHstufe(1, 50, 4) = 25.5

        mHstufe(1, 51, 1) = 38.4
        mHstufe(1, 51, 2) = 33.4
        mHstufe(1, 51, 3) = 29.2
        mHstufe(1, 51, 4) = 25.67

        mHstufe(1, 52, 1) = 38.73
        mHstufe(1, 52, 2) = 33.65
        mHstufe(1, 52, 3) = 29.45
        mHstufe(1, 52, 4) = 25.93

        mHstufe(1, 53, 1) = 39.03
        mHstufe(1, 53, 2) = 33.95
        mHstufe(1, 53, 3) = 29.7
        mHstufe(1, 53, 4) = 26.13

        mHstufe(1, 54, 1) = 39.37
        mHstufe(1, 54, 2) = 34.2
        mHstufe(1, 54, 3) = 29.9
        mHstufe(1, 54, 4) = 26.3

        mHstufe(1, 55, 1) = 39.57
        mHstufe(1, 55, 2) = 34.4
        mHstufe(1, 55, 3) = 30.1
        mHstufe(1, 55, 4) = 26.5

        mHstufe(1, 56, 1) = 39.87
        mHstufe(1, 56, 2) = 34.7
        mHstufe(1, 56, 3) = 30.35
        mHstufe(1, 56, 4) = 26.7

        mHstufe(1, 57, 1) = 40.2
        mHstufe(1, 57, 2) = 34.95
        mHstufe(1, 57, 3) = 30.55
        mHstufe(1, 57, 4) = 26.87

        mHstufe(1, 58, 1) = 40.4
        mHstufe(1, 58, 2) = 35.15
        mHstufe(1, 58, 3) = 30.75
        mHstufe(1, 58, 4) = 27.07

        mHstufe(1, 59, 1) = 40.73
        mHstufe(1, 59, 2) = 35.4
        mHstufe(1, 59, 3) = 30.95
        mHstufe(1, 59, 4) = 27.23

        mHstufe(1, 60, 1) = 41.07
        mHstufe(1, 60, 2) = 35.65
        mHstufe(1, 60, 3) = 31.15
        mHstufe(1, 60, 4) = 27.43

        mHstufe(1, 61, 1) = 41.27
        mHstufe(1, 61, 2) = 35.85
        mHstufe(1, 61, 3) = 31.35
        mHstufe(1, 61, 4) = 27.6

        mHstufe(1, 62, 1) = 41.57
        mHstufe(1, 62, 2) = 36.15
        mHstufe(1, 62, 3) = 31.6
        mHstufe(1, 62, 4) = 27.77

        mHstufe(1, 63, 1) = 41.77
        mHstufe(1, 63, 2) = 36.35
        mHstufe(1, 63, 3) = 31.8
        mHstufe(1, 63, 4) = 27.97

        mHstufe(1, 64, 1) = 41.97
        mHstufe(1, 64, 2) = 36.55
        mHstufe(1, 64, 3) = 32.0
        mHstufe(1, 64, 4) = 28.13

        mHstufe(1, 65, 1) = 42.3
        mHstufe(1, 65, 2) = 36.8
        mHstufe(1, 65, 3) = 32.2
        mHstufe(1, 65, 4) = 28.33

        mHstufe(1, 66, 1) = 42.53
        mHstufe(1, 66, 2) = 36.95
        mHstufe(1, 66, 3) = 32.35
        mHstufe(1, 66, 4) = 28.5

        mHstufe(1, 67, 1) = 42.73
        mHstufe(1, 67, 2) = 37.15
        mHstufe(1, 67, 3) = 32.5
        mHstufe(1, 67, 4) = 28.6

        mHstufe(1, 68, 1) = 43.07
        mHstufe(1, 68, 2) = 37.4
        mHstufe(1, 68, 3) = 32.7
        mHstufe(1, 68, 4) = 28.8

        mHstufe(1, 69, 1) = 43.27
        mHstufe(1, 69, 2) = 37.6
        mHstufe(1, 69, 3) = 32.9
        mHstufe(1, 69, 4) = 28.97

        mHstufe(1, 70, 1) = 43.47
        mHstufe(1, 70, 2) = 37.8
        mHstufe(1, 70, 3) = 33.05
        mHstufe(1, 70, 4) = 29.07

        mHstufe(1, 71, 1) = 43.67
        mHstufe(1, 71, 2) = 38.0
        mHstufe(1, 71, 3) = 33.25
        mHstufe(1, 71, 4) = 29.23

        mHstufe(1, 72, 1) = 43.9
        mHstufe(1, 72, 2) = 38.15
        mHstufe(1, 72, 3) = 33.4
        mHstufe(1, 72, 4) = 29.43

        mHstufe(1, 73, 1) = 44.1
        mHstufe(1, 73, 2) = 38.35
        mHstufe(1, 73, 3) = 33.55
        mHstufe(1, 73, 4) = 29.53

        mHstufe(1, 74, 1) = 44.3
        mHstufe(1, 74, 2) = 38.55
        mHstufe(1, 74, 3) = 33.75
        mHstufe(1, 74, 4) = 29.7

        mHstufe(1, 75, 1) = 44.5
        mHstufe(1, 75, 2) = 38.75
        mHstufe(1, 75, 3) = 33.95
        mHstufe(1, 75, 4) = 29.83

        mHstufe(1, 76, 1) = 44.73
        mHstufe(1, 76, 2) = 38.9
        mHstufe(1, 76, 3) = 34.05
        mHstufe(1, 76, 4) = 29.97

        mHstufe(1, 77, 1) = 44.93
        mHstufe(1, 77, 2) = 39.1
        mHstufe(1, 77, 3) = 34.25
        mHstufe(1, 77, 4) = 30.13

        mHstufe(1, 78, 1) = 45.13
        mHstufe(1, 78, 2) = 39.3
        mHstufe(1, 78, 3) = 34.4
        mHstufe(1, 78, 4) = 30.27

        mHstufe(1, 79, 1) = 45.37
        mHstufe(1, 79, 2) = 39.45
        mHstufe(1, 79, 3) = 34.55
        mHstufe(1, 79, 4) = 30.43

        mHstufe(1, 80, 1) = 45.57
        mHstufe(1, 80, 2) = 39.65
        mHstufe(1, 80, 3) = 34.7
        mHstufe(1, 80, 4) = 30.53

        mHstufe(1, 81, 1) = 45.8
        mHstufe(1, 81, 2) = 39.8
        mHstufe(1, 81, 3) = 34.8
        mHstufe(1, 81, 4) = 30.63

        mHstufe(1, 82, 1) = 46.0
        mHstufe(1, 82, 2) = 40.0
        mHstufe(1, 82, 3) = 35.0
        mHstufe(1, 82, 4) = 30.8

        mHstufe(1, 83, 1) = 46.23
        mHstufe(1, 83, 2) = 40.15
        mHstufe(1, 83, 3) = 35.1
        mHstufe(1, 83, 4) = 30.9

        mHstufe(1, 84, 1) = 46.43
        mHstufe(1, 84, 2) = 40.35
        mHstufe(1, 84, 3) = 35.3
        mHstufe(1, 84, 4) = 31.07

        mHstufe(1, 85, 1) = 46.53
        mHstufe(1, 85, 2) = 40.45
        mHstufe(1, 85, 3) = 35.4
        mHstufe(1, 85, 4) = 31.17

        mHstufe(1, 86, 1) = 46.73
        mHstufe(1, 86, 2) = 40.65
        mHstufe(1, 86, 3) = 35.55
        mHstufe(1, 86, 4) = 31.27

        mHstufe(1, 87, 1) = 46.97
        mHstufe(1, 87, 2) = 40.8
        mHstufe(1, 87, 3) = 35.7
        mHstufe(1, 87, 4) = 31.43

        mHstufe(1, 88, 1) = 47.03
        mHstufe(1, 88, 2) = 40.95
        mHstufe(1, 88, 3) = 35.85
        mHstufe(1, 88, 4) = 31.53

        mHstufe(1, 89, 1) = 47.27
        mHstufe(1, 89, 2) = 41.1
        mHstufe(1, 89, 3) = 35.95
        mHstufe(1, 89, 4) = 31.63

        ' Last group-1 row. Every mean diameter from 89.5 cm up reads this row, so a 120 cm stand
        ' in group 1 gets 47.47 m for stage 1, and the below-11 correction never applies at this
        ' end of the table.
        mHstufe(1, 90, 1) = 47.47
        mHstufe(1, 90, 2) = 41.3
        mHstufe(1, 90, 3) = 36.15
        mHstufe(1, 90, 4) = 31.8

        ' Group 2 starts here. With a mean diameter of 10.4 cm, HDStufe_m rounds to 10, reads
        ' stage 1 = 14.03 from this 11 cm row and subtracts 1, returning 13.03 m. GetHoehenStufe
        ' would classify the same stand against the 11 cm boundaries unchanged.
        mHstufe(2, 11, 1) = 14.03
        mHstufe(2, 11, 2) = 12.2
        mHstufe(2, 11, 3) = 10.7
        mHstufe(2, 11, 4) = 9.43

        mHstufe(2, 12, 1) = 15.3
        mHstufe(2, 12, 2) = 13.3
        mHstufe(2, 12, 3) = 11.65
        mHstufe(2, 12, 4) = 10.27

        mHstufe(2, 13, 1) = 16.43
        mHstufe(2, 13, 2) = 14.35
        mHstufe(2, 13, 3) = 12.6
        mHstufe(2, 13, 4) = 11.07

        mHstufe(2, 14, 1) = 17.63
        mHstufe(2, 14, 2) = 15.3
        mHstufe(2, 14, 3) = 13.4
        mHstufe(2, 14, 4) = 11.8

        mHstufe(2, 15, 1) = 18.67
        mHstufe(2, 15, 2) = 16.25
        mHstufe(2, 15, 3) = 14.2
        mHstufe(2, 15, 4) = 12.47

        mHstufe(2, 16, 1) = 19.63
        mHstufe(2, 16, 2) = 17.05
        mHstufe(2, 16, 3) = 14.9
        mHstufe(2, 16, 4) = 13.1

        mHstufe(2, 17, 1) = 20.6
        mHstufe(2, 17, 2) = 17.85
        mHstufe(2, 17, 3) = 15.6
        mHstufe(2, 17, 4) = 13.73

        mHstufe(2, 18, 1) = 21.43
        mHstufe(2, 18, 2) = 18.6
        mHstufe(2, 18, 3) = 16.25
        mHstufe(2, 18, 4) = 14.3

        mHstufe(2, 19, 1) = 22.27
        mHstufe(2, 19, 2) = 19.35
        mHstufe(2, 19, 3) = 16.9
        mHstufe(2, 19, 4) = 14.87

        mHstufe(2, 20, 1) = 23.0
        mHstufe(2, 20, 2) = 20.0
        mHstufe(2, 20, 3) = 17.5
        mHstufe(2, 20, 4) = 15.4

        mHstufe(2, 21, 1) = 23.73
        mHstufe(2, 21, 2) = 20.65
        mHstufe(2, 21, 3) = 18.05
        mHstufe(2, 21, 4) = 15.87

        mHstufe(2, 22, 1) = 24.5
        mHstufe(2, 22, 2) = 21.25
        mHstufe(2, 22, 3) = 18.55
        mHstufe(2, 22, 4) = 16.33

        mHstufe(2, 23, 1) = 25.1
        mHstufe(2, 23, 2) = 21.85
        mHstufe(2, 23, 3) = 19.1
        mHstufe(2, 23, 4) = 16.77

        mHstufe(2, 24, 1) = 25.73
        mHstufe(2, 24, 2) = 22.4
        mHstufe(2, 24, 3) = 19.6
        mHstufe(2, 24, 4) = 17.23

        mHstufe(2, 25, 1) = 26.4
        mHstufe(2, 25, 2) = 22.9
        mHstufe(2, 25, 3) = 20.0
        mHstufe(2, 25, 4) = 17.6

        mHstufe(2, 26, 1) = 26.9
        mHstufe(2, 26, 2) = 23.4
        mHstufe(2, 26, 3) = 20.5
        mHstufe(2, 26, 4) = 18.03

        mHstufe(2, 27, 1) = 27.43
        mHstufe(2, 27, 2) = 23.85
        mHstufe(2, 27, 3) = 20.9
        mHstufe(2, 27, 4) = 18.4

        mHstufe(2, 28, 1) = 27.93
        mHstufe(2, 28, 2) = 24.35
        mHstufe(2, 28, 3) = 21.35
        mHstufe(2, 28, 4) = 18.77

        mHstufe(2, 29, 1) = 28.47
        mHstufe(2, 29, 2) = 24.8
        mHstufe(2, 29, 3) = 21.7
        mHstufe(2, 29, 4) = 19.07

        mHstufe(2, 30, 1) = 29.03
        mHstufe(2, 30, 2) = 25.2
        mHstufe(2, 30, 3) = 22.05
        mHstufe(2, 30, 4) = 19.43

        mHstufe(2, 31, 1) = 29.43
        mHstufe(2, 31, 2) = 25.6
        mHstufe(2, 31, 3) = 22.4
        mHstufe(2, 31, 4) = 19.7

        mHstufe(2, 32, 1) = 29.83
        mHstufe(2, 32, 2) = 26.0
        mHstufe(2, 32, 3) = 22.75
        mHstufe(2, 32, 4) = 20.0

        mHstufe(2, 33, 1) = 30.4
        mHstufe(2, 33, 2) = 26.4
        mHstufe(2, 33, 3) = 23.1
        mHstufe(2, 33, 4) = 20.33

        mHstufe(2, 34, 1) = 30.83
        mHstufe(2, 34, 2) = 26.75
        mHstufe(2, 34, 3) = 23.4
        mHstufe(2, 34, 4) = 20.6

        mHstufe(2, 35, 1) = 31.1
        mHstufe(2, 35, 2) = 27.1
        mHstufe(2, 35, 3) = 23.75
        mHstufe(2, 35, 4) = 20.9

        mHstufe(2, 36, 1) = 31.53
        mHstufe(2, 36, 2) = 27.45
        mHstufe(2, 36, 3) = 24.0
        mHstufe(2, 36, 4) = 21.1

        mHstufe(2, 37, 1) = 31.97
        mHstufe(2, 37, 2) = 27.8
        mHstufe(2, 37, 3) = 24.3
        mHstufe(2, 37, 4) = 21.37

        mHstufe(2, 38, 1) = 32.3
        mHstufe(2, 38, 2) = 28.05
        mHstufe(2, 38, 3) = 24.55
        mHstufe(2, 38, 4) = 21.63

        mHstufe(2, 39, 1) = 32.6
        mHstufe(2, 39, 2) = 28.35
        mHstufe(2, 39, 3) = 24.8
        mHstufe(2, 39, 4) = 21.83

        mHstufe(2, 40, 1) = 32.9
        mHstufe(2, 40, 2) = 28.65
        mHstufe(2, 40, 3) = 25.1
        mHstufe(2, 40, 4) = 22.1

        mHstufe(2, 41, 1) = 33.37
        mHstufe(2, 41, 2) = 28.95
        mHstufe(2, 41, 3) = 25.3
        mHstufe(2, 41, 4) = 22.27

        mHstufe(2, 42, 1) = 33.67
        mHstufe(2, 42, 2) = 29.25
        mHstufe(2, 42, 3) = 25.55
        mHstufe(2, 42, 4) = 22.47

        mHstufe(2, 43, 1) = 33.87
        mHstufe(2, 43, 2) = 29.45
        mHstufe(2, 43, 3) = 25.8
        mHstufe(2, 43, 4) = 22.73

        mHstufe(2, 44, 1) = 34.17
        mHstufe(2, 44, 2) = 29.75
        mHstufe(2, 44, 3) = 26.05
        mHstufe(2, 44, 4) = 22.9

        mHstufe(2, 45, 1) = 34.5
        mHstufe(2, 45, 2) = 30.0
        mHstufe(2, 45, 3) = 26.25
        mHstufe(2, 45, 4) = 23.1

        mHstufe(2, 46, 1) = 34.83
        mHstufe(2, 46, 2) = 30.25
        mHstufe(2, 46, 3) = 26.45
        mHstufe(2, 46, 4) = 23.27

        mHstufe(2, 47, 1) = 35.03
        mHstufe(2, 47, 2) = 30.45
        mHstufe(2, 47, 3) = 26.65
        mHstufe(2, 47, 4) = 23.47

        mHstufe(2, 48, 1) = 35.37
        mHstufe(2, 48, 2) = 30.7
        mHstufe(2, 48, 3) = 26.85
        mHstufe(2, 48, 4) = 23.63

        mHstufe(2, 49, 1) = 35.57
        mHstufe(2, 49, 2) = 30.9
        mHstufe(2, 49, 3) = 27.05
        mHstufe(2, 49, 4) = 23.83

        mHstufe(2, 50, 1) = 35.77
        mHstufe(2, 50, 2) = 31.1
        mHstufe(2, 50, 3) = 27.25
        mHstufe(2, 50, 4) = 24.0

        mHstufe(2, 51, 1) = 36.1
        mHstufe(2, 51, 2) = 31.35
        mHstufe(2, 51, 3) = 27.4
        mHstufe(2, 51, 4) = 24.13

        mHstufe(2, 52, 1) = 36.3
        mHstufe(2, 52, 2) = 31.55
        mHstufe(2, 52, 3) = 27.6
        mHstufe(2, 52, 4) = 24.3

        mHstufe(2, 53, 1) = 36.5
        mHstufe(2, 53, 2) = 31.75
        mHstufe(2, 53, 3) = 27.8
        mHstufe(2, 53, 4) = 24.47

        mHstufe(2, 54, 1) = 36.7
        mHstufe(2, 54, 2) = 31.95
        mHstufe(2, 54, 3) = 27.95
        mHstufe(2, 54, 4) = 24.57

        mHstufe(2, 55, 1) = 36.93
        mHstufe(2, 55, 2) = 32.1
        mHstufe(2, 55, 3) = 28.1
        mHstufe(2, 55, 4) = 24.73

        mHstufe(2, 56, 1) = 37.13
        mHstufe(2, 56, 2) = 32.3
        mHstufe(2, 56, 3) = 28.3
        mHstufe(2, 56, 4) = 24.93

        mHstufe(2, 57, 1) = 37.33
        mHstufe(2, 57, 2) = 32.5
        mHstufe(2, 57, 3) = 28.45
        mHstufe(2, 57, 4) = 25.03

        mHstufe(2, 58, 1) = 37.57
        mHstufe(2, 58, 2) = 32.65
        mHstufe(2, 58, 3) = 28.6
        mHstufe(2, 58, 4) = 25.2

        mHstufe(2, 59, 1) = 37.77
        mHstufe(2, 59, 2) = 32.85
        mHstufe(2, 59, 3) = 28.75
        mHstufe(2, 59, 4) = 25.3

        ' Row (2, 60): GetHgESTFormigkeit_m(2, 60.4, 3) computes Int(60.9) = 60 and returns 28.85
        ' m. A mean of 60.5 cm would already move to the 61 cm row and return 29.05 m.
        mHstufe(2, 60, 1) = 38.0
        mHstufe(2, 60, 2) = 33.0
        mHstufe(2, 60, 3) = 28.85
        mHstufe(2, 60, 4) = 25.4

        mHstufe(2, 61, 1) = 38.2
        mHstufe(2, 61, 2) = 33.2
        mHstufe(2, 61, 3) = 29.05
        mHstufe(2, 61, 4) = 25.57

        mHstufe(2, 62, 1) = 38.3
        mHstufe(2, 62, 2) = 33.3
        mHstufe(2, 62, 3) = 29.15
        mHstufe(2, 62, 4) = 25.67

        mHstufe(2, 63, 1) = 38.5
        mHstufe(2, 63, 2) = 33.5
        mHstufe(2, 63, 3) = 29.3
        mHstufe(2, 63, 4) = 25.77

        mHstufe(2, 64, 1) = 38.73
        mHstufe(2, 64, 2) = 33.65
        mHstufe(2, 64, 3) = 29.45
        mHstufe(2, 64, 4) = 25.93

        mHstufe(2, 65, 1) = 38.8
        mHstufe(2, 65, 2) = 33.8
        mHstufe(2, 65, 3) = 29.6
        mHstufe(2, 65, 4) = 26.03

        mHstufe(2, 66, 1) = 39.03
        mHstufe(2, 66, 2) = 33.95
        mHstufe(2, 66, 3) = 29.7
        mHstufe(2, 66, 4) = 26.13

        mHstufe(2, 67, 1) = 39.27
        mHstufe(2, 67, 2) = 34.1
        mHstufe(2, 67, 3) = 29.8
        mHstufe(2, 67, 4) = 26.23

        mHstufe(2, 68, 1) = 39.33
        mHstufe(2, 68, 2) = 34.25
        mHstufe(2, 68, 3) = 30.0
        mHstufe(2, 68, 4) = 26.4

        mHstufe(2, 69, 1) = 39.57
        mHstufe(2, 69, 2) = 34.4
        mHstufe(2, 69, 3) = 30.1
        mHstufe(2, 69, 4) = 26.5

        mHstufe(2, 70, 1) = 39.67
        mHstufe(2, 70, 2) = 34.5
        mHstufe(2, 70, 3) = 30.2
        mHstufe(2, 70, 4) = 26.57

        mHstufe(2, 71, 1) = 39.9
        mHstufe(2, 71, 2) = 34.65
        mHstufe(2, 71, 3) = 30.3
        mHstufe(2, 71, 4) = 26.67

        mHstufe(2, 72, 1) = 40.0
        mHstufe(2, 72, 2) = 34.75
        mHstufe(2, 72, 3) = 30.4
        mHstufe(2, 72, 4) = 26.77

        mHstufe(2, 73, 1) = 40.07
        mHstufe(2, 73, 2) = 34.9
        mHstufe(2, 73, 3) = 30.55
        mHstufe(2, 73, 4) = 26.87

        mHstufe(2, 74, 1) = 40.3
        mHstufe(2, 74, 2) = 35.05
        mHstufe(2, 74, 3) = 30.65
        mHstufe(2, 74, 4) = 26.97

        mHstufe(2, 75, 1) = 40.4
        mHstufe(2, 75, 2) = 35.15
        mHstufe(2, 75, 3) = 30.75
        mHstufe(2, 75, 4) = 27.03

        mHstufe(2, 76, 1) = 40.5
        mHstufe(2, 76, 2) = 35.25
        mHstufe(2, 76, 3) = 30.85
        mHstufe(2, 76, 4) = 27.13

        mHstufe(2, 77, 1) = 40.73
        mHstufe(2, 77, 2) = 35.4
        mHstufe(2, 77, 3) = 30.95
        mHstufe(2, 77, 4) = 27.23

        mHstufe(2, 78, 1) = 40.83
        mHstufe(2, 78, 2) = 35.5
        mHstufe(2, 78, 3) = 31.05
        mHstufe(2, 78, 4) = 27.33

        mHstufe(2, 79, 1) = 40.93
        mHstufe(2, 79, 2) = 35.6
        mHstufe(2, 79, 3) = 31.15
        mHstufe(2, 79, 4) = 27.4

        mHstufe(2, 80, 1) = 41.03
        mHstufe(2, 80, 2) = 35.7
        mHstufe(2, 80, 3) = 31.25
        mHstufe(2, 80, 4) = 27.5

        mHstufe(2, 81, 1) = 41.27
        mHstufe(2, 81, 2) = 35.85
        mHstufe(2, 81, 3) = 31.35
        mHstufe(2, 81, 4) = 27.6

        mHstufe(2, 82, 1) = 41.37
        mHstufe(2, 82, 2) = 35.95
        mHstufe(2, 82, 3) = 31.45
        mHstufe(2, 82, 4) = 27.67

        mHstufe(2, 83, 1) = 41.47
        mHstufe(2, 83, 2) = 36.05
        mHstufe(2, 83, 3) = 31.55
        mHstufe(2, 83, 4) = 27.77

        mHstufe(2, 84, 1) = 41.57
        mHstufe(2, 84, 2) = 36.15
        mHstufe(2, 84, 3) = 31.65
        mHstufe(2, 84, 4) = 27.87

        mHstufe(2, 85, 1) = 41.67
        mHstufe(2, 85, 2) = 36.25
        mHstufe(2, 85, 3) = 31.7
        mHstufe(2, 85, 4) = 27.87

        mHstufe(2, 86, 1) = 41.77
        mHstufe(2, 86, 2) = 36.35
        mHstufe(2, 86, 3) = 31.8
        mHstufe(2, 86, 4) = 27.97

        mHstufe(2, 87, 1) = 41.87
        mHstufe(2, 87, 2) = 36.45
        mHstufe(2, 87, 3) = 31.9
        mHstufe(2, 87, 4) = 28.07

        mHstufe(2, 88, 1) = 42.0
        mHstufe(2, 88, 2) = 36.5
        mHstufe(2, 88, 3) = 31.95
        mHstufe(2, 88, 4) = 28.13

        mHstufe(2, 89, 1) = 42.1
        mHstufe(2, 89, 2) = 36.6
        mHstufe(2, 89, 3) = 32.05
        mHstufe(2, 89, 4) = 28.23

        mHstufe(2, 90, 1) = 42.2
        mHstufe(2, 90, 2) = 36.7
        mHstufe(2, 90, 3) = 32.1
        mHstufe(2, 90, 4) = 28.23

        ' Group 3 starts here. Its 11 cm row (14.47, 12.55, 10.95, 9.63) lies above group 2's 11
        ' cm row (14.03, 12.2, 10.7, 9.43) in each stage, so the same stage and diameter give
        ' different heights depending only on the group index.
        mHstufe(3, 11, 1) = 14.47
        mHstufe(3, 11, 2) = 12.55
        mHstufe(3, 11, 3) = 10.95
        mHstufe(3, 11, 4) = 9.63

        mHstufe(3, 12, 1) = 15.3
        mHstufe(3, 12, 2) = 13.3
        mHstufe(3, 12, 3) = 11.6
        mHstufe(3, 12, 4) = 10.2

        mHstufe(3, 13, 1) = 16.03
        mHstufe(3, 13, 2) = 13.95
        mHstufe(3, 13, 3) = 12.2
        mHstufe(3, 13, 4) = 10.73

        mHstufe(3, 14, 1) = 16.77
        mHstufe(3, 14, 2) = 14.6
        mHstufe(3, 14, 3) = 12.8
        mHstufe(3, 14, 4) = 11.27

        mHstufe(3, 15, 1) = 17.5
        mHstufe(3, 15, 2) = 15.25
        mHstufe(3, 15, 3) = 13.35
        mHstufe(3, 15, 4) = 11.73

        mHstufe(3, 16, 1) = 18.27
        mHstufe(3, 16, 2) = 15.85
        mHstufe(3, 16, 3) = 13.85
        mHstufe(3, 16, 4) = 12.2

        mHstufe(3, 17, 1) = 18.9
        mHstufe(3, 17, 2) = 16.4
        mHstufe(3, 17, 3) = 14.35
        mHstufe(3, 17, 4) = 12.63

        mHstufe(3, 18, 1) = 19.53
        mHstufe(3, 18, 2) = 16.95
        mHstufe(3, 18, 3) = 14.8
        mHstufe(3, 18, 4) = 13.03

        mHstufe(3, 19, 1) = 20.03
        mHstufe(3, 19, 2) = 17.45
        mHstufe(3, 19, 3) = 15.3
        mHstufe(3, 19, 4) = 13.47

        mHstufe(3, 20, 1) = 20.7
        mHstufe(3, 20, 2) = 17.95
        mHstufe(3, 20, 3) = 15.7
        mHstufe(3, 20, 4) = 13.83

        mHstufe(3, 21, 1) = 21.2
        mHstufe(3, 21, 2) = 18.45
        mHstufe(3, 21, 3) = 16.15
        mHstufe(3, 21, 4) = 14.2

        mHstufe(3, 22, 1) = 21.73
        mHstufe(3, 22, 2) = 18.9
        mHstufe(3, 22, 3) = 16.5
        mHstufe(3, 22, 4) = 14.5

        mHstufe(3, 23, 1) = 22.13
        mHstufe(3, 23, 2) = 19.3
        mHstufe(3, 23, 3) = 16.9
        mHstufe(3, 23, 4) = 14.83

        mHstufe(3, 24, 1) = 22.7
        mHstufe(3, 24, 2) = 19.7
        mHstufe(3, 24, 3) = 17.25
        mHstufe(3, 24, 4) = 15.2

        mHstufe(3, 25, 1) = 23.1
        mHstufe(3, 25, 2) = 20.1
        mHstufe(3, 25, 3) = 17.6
        mHstufe(3, 25, 4) = 15.5

        mHstufe(3, 26, 1) = 23.53
        mHstufe(3, 26, 2) = 20.45
        mHstufe(3, 26, 3) = 17.9
        mHstufe(3, 26, 4) = 15.77

        mHstufe(3, 27, 1) = 23.93
        mHstufe(3, 27, 2) = 20.85
        mHstufe(3, 27, 3) = 18.25
        mHstufe(3, 27, 4) = 16.03

        mHstufe(3, 28, 1) = 24.37
        mHstufe(3, 28, 2) = 21.2
        mHstufe(3, 28, 3) = 18.55
        mHstufe(3, 28, 4) = 16.33

        mHstufe(3, 29, 1) = 24.8
        mHstufe(3, 29, 2) = 21.55
        mHstufe(3, 29, 3) = 18.85
        mHstufe(3, 29, 4) = 16.6

        mHstufe(3, 30, 1) = 25.23
        mHstufe(3, 30, 2) = 21.9
        mHstufe(3, 30, 3) = 19.15
        mHstufe(3, 30, 4) = 16.87

        mHstufe(3, 31, 1) = 25.53
        mHstufe(3, 31, 2) = 22.2
        mHstufe(3, 31, 3) = 19.45
        mHstufe(3, 31, 4) = 17.13

        mHstufe(3, 32, 1) = 25.97
        mHstufe(3, 32, 2) = 22.55
        mHstufe(3, 32, 3) = 19.7
        mHstufe(3, 32, 4) = 17.33

        mHstufe(3, 33, 1) = 26.27
        mHstufe(3, 33, 2) = 22.85
        mHstufe(3, 33, 3) = 20.0
        mHstufe(3, 33, 4) = 17.6

        mHstufe(3, 34, 1) = 26.57
        mHstufe(3, 34, 2) = 23.15
        mHstufe(3, 34, 3) = 20.3
        mHstufe(3, 34, 4) = 17.87

        mHstufe(3, 35, 1) = 27.03
        mHstufe(3, 35, 2) = 23.45
        mHstufe(3, 35, 3) = 20.5
        mHstufe(3, 35, 4) = 18.07

        mHstufe(3, 36, 1) = 27.33
        mHstufe(3, 36, 2) = 23.75
        mHstufe(3, 36, 3) = 20.75
        mHstufe(3, 36, 4) = 18.27

        mHstufe(3, 37, 1) = 27.63
        mHstufe(3, 37, 2) = 24.05
        mHstufe(3, 37, 3) = 21.05
        mHstufe(3, 37, 4) = 18.5

        mHstufe(3, 38, 1) = 27.97
        mHstufe(3, 38, 2) = 24.3
        mHstufe(3, 38, 3) = 21.25
        mHstufe(3, 38, 4) = 18.7

        mHstufe(3, 39, 1) = 28.3
        mHstufe(3, 39, 2) = 24.55
        mHstufe(3, 39, 3) = 21.45
        mHstufe(3, 39, 4) = 18.9

        mHstufe(3, 40, 1) = 28.47
        mHstufe(3, 40, 2) = 24.8
        mHstufe(3, 40, 3) = 21.7
        mHstufe(3, 40, 4) = 19.07

        mHstufe(3, 41, 1) = 28.8
        mHstufe(3, 41, 2) = 25.05
        mHstufe(3, 41, 3) = 21.9
        mHstufe(3, 41, 4) = 19.27

        mHstufe(3, 42, 1) = 29.13
        mHstufe(3, 42, 2) = 25.3
        mHstufe(3, 42, 3) = 22.1
        mHstufe(3, 42, 4) = 19.43

        mHstufe(3, 43, 1) = 29.33
        mHstufe(3, 43, 2) = 25.5
        mHstufe(3, 43, 3) = 22.3
        mHstufe(3, 43, 4) = 19.63

        mHstufe(3, 44, 1) = 29.67
        mHstufe(3, 44, 2) = 25.75
        mHstufe(3, 44, 3) = 22.5
        mHstufe(3, 44, 4) = 19.8

        mHstufe(3, 45, 1) = 29.87
        mHstufe(3, 45, 2) = 25.95
        mHstufe(3, 45, 3) = 22.7
        mHstufe(3, 45, 4) = 20.0

        mHstufe(3, 46, 1) = 30.17
        mHstufe(3, 46, 2) = 26.25
        mHstufe(3, 46, 3) = 22.95
        mHstufe(3, 46, 4) = 20.17

        mHstufe(3, 47, 1) = 30.4
        mHstufe(3, 47, 2) = 26.4
        mHstufe(3, 47, 3) = 23.1
        mHstufe(3, 47, 4) = 20.33

        mHstufe(3, 48, 1) = 30.6
        mHstufe(3, 48, 2) = 26.6
        mHstufe(3, 48, 3) = 23.3
        mHstufe(3, 48, 4) = 20.53

        mHstufe(3, 49, 1) = 30.93
        mHstufe(3, 49, 2) = 26.85
        mHstufe(3, 49, 3) = 23.5
        mHstufe(3, 49, 4) = 20.7

        mHstufe(3, 50, 1) = 31.13
        mHstufe(3, 50, 2) = 27.05
        mHstufe(3, 50, 3) = 23.65
        mHstufe(3, 50, 4) = 20.8

        mHstufe(3, 51, 1) = 31.33
        mHstufe(3, 51, 2) = 27.25
        mHstufe(3, 51, 3) = 23.85
        mHstufe(3, 51, 4) = 21.0

        mHstufe(3, 52, 1) = 31.53
        mHstufe(3, 52, 2) = 27.45
        mHstufe(3, 52, 3) = 24.05
        mHstufe(3, 52, 4) = 21.17

        mHstufe(3, 53, 1) = 31.77
        mHstufe(3, 53, 2) = 27.6
        mHstufe(3, 53, 3) = 24.15
        mHstufe(3, 53, 4) = 21.27

        mHstufe(3, 54, 1) = 31.97
        mHstufe(3, 54, 2) = 27.8
        mHstufe(3, 54, 3) = 24.35
        mHstufe(3, 54, 4) = 21.43

        mHstufe(3, 55, 1) = 32.17
        mHstufe(3, 55, 2) = 28.0
        mHstufe(3, 55, 3) = 24.5
        mHstufe(3, 55, 4) = 21.53

        mHstufe(3, 56, 1) = 32.37
        mHstufe(3, 56, 2) = 28.2
        mHstufe(3, 56, 3) = 24.7
        mHstufe(3, 56, 4) = 21.73

        mHstufe(3, 57, 1) = 32.6
        mHstufe(3, 57, 2) = 28.35
        mHstufe(3, 57, 3) = 24.8
        mHstufe(3, 57, 4) = 21.83

        mHstufe(3, 58, 1) = 32.8
        mHstufe(3, 58, 2) = 28.55
        mHstufe(3, 58, 3) = 25.0
        mHstufe(3, 58, 4) = 22.0

        mHstufe(3, 59, 1) = 32.77
        mHstufe(3, 59, 2) = 28.6
        mHstufe(3, 59, 3) = 25.1
        mHstufe(3, 59, 4) = 22.1

        ' Row (3, 60): GetHgESTFormigkeit_m(3, 60, 2) returns 28.9 m. Later in the method the
        ' boundaries of the same group and diameter are written, and each of these four stage
        ' heights falls back into its own stage there.
        mHstufe(3, 60, 1) = 33.23
        mHstufe(3, 60, 2) = 28.9
        mHstufe(3, 60, 3) = 25.3
        mHstufe(3, 60, 4) = 22.27

        mHstufe(3, 61, 1) = 33.47
        mHstufe(3, 61, 2) = 29.05
        mHstufe(3, 61, 3) = 25.4
        mHstufe(3, 61, 4) = 22.37

        mHstufe(3, 62, 1) = 33.53
        mHstufe(3, 62, 2) = 29.2
        mHstufe(3, 62, 3) = 25.55
        mHstufe(3, 62, 4) = 22.47

        mHstufe(3, 63, 1) = 33.77
        mHstufe(3, 63, 2) = 29.35
        mHstufe(3, 63, 3) = 25.7
        mHstufe(3, 63, 4) = 22.63

        mHstufe(3, 64, 1) = 33.97
        mHstufe(3, 64, 2) = 29.55
        mHstufe(3, 64, 3) = 25.85
        mHstufe(3, 64, 4) = 22.73

        mHstufe(3, 65, 1) = 34.2
        mHstufe(3, 65, 2) = 29.7
        mHstufe(3, 65, 3) = 25.95
        mHstufe(3, 65, 4) = 22.83

        mHstufe(3, 66, 1) = 34.27
        mHstufe(3, 66, 2) = 29.85
        mHstufe(3, 66, 3) = 26.15
        mHstufe(3, 66, 4) = 23.0

        mHstufe(3, 67, 1) = 34.5
        mHstufe(3, 67, 2) = 30.0
        mHstufe(3, 67, 3) = 26.25
        mHstufe(3, 67, 4) = 23.1

        mHstufe(3, 68, 1) = 34.6
        mHstufe(3, 68, 2) = 30.1
        mHstufe(3, 68, 3) = 26.35
        mHstufe(3, 68, 4) = 23.2

        mHstufe(3, 69, 1) = 34.8
        mHstufe(3, 69, 2) = 30.3
        mHstufe(3, 69, 3) = 26.5
        mHstufe(3, 69, 4) = 23.3

        mHstufe(3, 70, 1) = 35.03
        mHstufe(3, 70, 2) = 30.45
        mHstufe(3, 70, 3) = 26.65
        mHstufe(3, 70, 4) = 23.47

        mHstufe(3, 71, 1) = 35.13
        mHstufe(3, 71, 2) = 30.55
        mHstufe(3, 71, 3) = 26.75
        mHstufe(3, 71, 4) = 23.57

        mHstufe(3, 72, 1) = 35.37
        mHstufe(3, 72, 2) = 30.7
        mHstufe(3, 72, 3) = 26.85
        mHstufe(3, 72, 4) = 23.63

        mHstufe(3, 73, 1) = 35.43
        mHstufe(3, 73, 2) = 30.85
        mHstufe(3, 73, 3) = 27.0
        mHstufe(3, 73, 4) = 23.73

        mHstufe(3, 74, 1) = 35.67
        mHstufe(3, 74, 2) = 31.0
        mHstufe(3, 74, 3) = 27.1
        mHstufe(3, 74, 4) = 23.83

        mHstufe(3, 75, 1) = 35.77
        mHstufe(3, 75, 2) = 31.1
        mHstufe(3, 75, 3) = 27.2
        mHstufe(3, 75, 4) = 23.93

        mHstufe(3, 76, 1) = 36.0
        mHstufe(3, 76, 2) = 31.25
        mHstufe(3, 76, 3) = 27.3
        mHstufe(3, 76, 4) = 24.03

        mHstufe(3, 77, 1) = 36.1
        mHstufe(3, 77, 2) = 31.35
        mHstufe(3, 77, 3) = 27.4
        mHstufe(3, 77, 4) = 24.13

        mHstufe(3, 78, 1) = 36.17
        mHstufe(3, 78, 2) = 31.5
        mHstufe(3, 78, 3) = 27.6
        mHstufe(3, 78, 4) = 24.27

        mHstufe(3, 79, 1) = 36.4
        mHstufe(3, 79, 2) = 31.65
        mHstufe(3, 79, 3) = 27.7
        mHstufe(3, 79, 4) = 24.37

        mHstufe(3, 80, 1) = 36.5
        mHstufe(3, 80, 2) = 31.75
        mHstufe(3, 80, 3) = 27.8
        mHstufe(3, 80, 4) = 24.47

        mHstufe(3, 81, 1) = 36.6
        mHstufe(3, 81, 2) = 31.85
        mHstufe(3, 81, 3) = 27.9
        mHstufe(3, 81, 4) = 24.57

        mHstufe(3, 82, 1) = 36.83
        mHstufe(3, 82, 2) = 32.0
        mHstufe(3, 82, 3) = 28.0
        mHstufe(3, 82, 4) = 24.67

        mHstufe(3, 83, 1) = 36.93
        mHstufe(3, 83, 2) = 32.1
        mHstufe(3, 83, 3) = 28.1
        mHstufe(3, 83, 4) = 24.73

        mHstufe(3, 84, 1) = 37.03
        mHstufe(3, 84, 2) = 32.2
        mHstufe(3, 84, 3) = 28.2
        mHstufe(3, 84, 4) = 24.83

        mHstufe(3, 85, 1) = 37.27
        mHstufe(3, 85, 2) = 32.35
        mHstufe(3, 85, 3) = 28.3
        mHstufe(3, 85, 4) = 24.93

        mHstufe(3, 86, 1) = 37.37
        mHstufe(3, 86, 2) = 32.45
        mHstufe(3, 86, 3) = 28.4
        mHstufe(3, 86, 4) = 25.0

        mHstufe(3, 87, 1) = 37.47
        mHstufe(3, 87, 2) = 32.55
        mHstufe(3, 87, 3) = 28.5
        mHstufe(3, 87, 4) = 25.1

        mHstufe(3, 88, 1) = 37.57
        mHstufe(3, 88, 2) = 32.65
        mHstufe(3, 88, 3) = 28.6
        mHstufe(3, 88, 4) = 25.2

        mHstufe(3, 89, 1) = 37.67
        mHstufe(3, 89, 2) = 32.75
        mHstufe(3, 89, 3) = 28.65
        mHstufe(3, 89, 4) = 25.23

        mHstufe(3, 90, 1) = 37.9
        mHstufe(3, 90, 2) = 32.9
        mHstufe(3, 90, 3) = 28.75
        mHstufe(3, 90, 4) = 25.3

        ' Group 4 starts here. GetHgESTFormigkeit_m(4, 35.5, 1) computes Int(36.0) = 36 and
        ' returns mHstufe(4, 36, 1) = 31.03 m, while a mean of 35.4 cm reads the 35 cm row and
        ' returns 30.7 m.
        mHstufe(4, 11, 1) = 16.97
        mHstufe(4, 11, 2) = 14.8
        mHstufe(4, 11, 3) = 12.95
        mHstufe(4, 11, 4) = 11.37

        mHstufe(4, 12, 1) = 18.03
        mHstufe(4, 12, 2) = 15.7
        mHstufe(4, 12, 3) = 13.75
        mHstufe(4, 12, 4) = 12.1

        mHstufe(4, 13, 1) = 18.97
        mHstufe(4, 13, 2) = 16.55
        mHstufe(4, 13, 3) = 14.5
        mHstufe(4, 13, 4) = 12.73

        mHstufe(4, 14, 1) = 19.93
        mHstufe(4, 14, 2) = 17.35
        mHstufe(4, 14, 3) = 15.2
        mHstufe(4, 14, 4) = 13.37

        mHstufe(4, 15, 1) = 20.8
        mHstufe(4, 15, 2) = 18.05
        mHstufe(4, 15, 3) = 15.8
        mHstufe(4, 15, 4) = 13.93

        mHstufe(4, 16, 1) = 21.53
        mHstufe(4, 16, 2) = 18.7
        mHstufe(4, 16, 3) = 16.35
        mHstufe(4, 16, 4) = 14.4

        mHstufe(4, 17, 1) = 22.27
        mHstufe(4, 17, 2) = 19.35
        mHstufe(4, 17, 3) = 16.95
        mHstufe(4, 17, 4) = 14.93

        mHstufe(4, 18, 1) = 23.0
        mHstufe(4, 18, 2) = 20.0
        mHstufe(4, 18, 3) = 17.5
        mHstufe(4, 18, 4) = 15.4

        mHstufe(4, 19, 1) = 23.63
        mHstufe(4, 19, 2) = 20.55
        mHstufe(4, 19, 3) = 17.95
        mHstufe(4, 19, 4) = 15.77

        mHstufe(4, 20, 1) = 24.27
        mHstufe(4, 20, 2) = 21.1
        mHstufe(4, 20, 3) = 18.45
        mHstufe(4, 20, 4) = 16.23

        mHstufe(4, 21, 1) = 24.8
        mHstufe(4, 21, 2) = 21.55
        mHstufe(4, 21, 3) = 18.85
        mHstufe(4, 21, 4) = 16.6

        mHstufe(4, 22, 1) = 25.3
        mHstufe(4, 22, 2) = 22.05
        mHstufe(4, 22, 3) = 19.3
        mHstufe(4, 22, 4) = 16.97

        mHstufe(4, 23, 1) = 25.83
        mHstufe(4, 23, 2) = 22.5
        mHstufe(4, 23, 3) = 19.7
        mHstufe(4, 23, 4) = 17.33

        mHstufe(4, 24, 1) = 26.37
        mHstufe(4, 24, 2) = 22.95
        mHstufe(4, 24, 3) = 20.1
        mHstufe(4, 24, 4) = 17.7

        mHstufe(4, 25, 1) = 26.9
        mHstufe(4, 25, 2) = 23.4
        mHstufe(4, 25, 3) = 20.45
        mHstufe(4, 25, 4) = 17.97

        mHstufe(4, 26, 1) = 27.33
        mHstufe(4, 26, 2) = 23.75
        mHstufe(4, 26, 3) = 20.8
        mHstufe(4, 26, 4) = 18.33

        mHstufe(4, 27, 1) = 27.73
        mHstufe(4, 27, 2) = 24.15
        mHstufe(4, 27, 3) = 21.15
        mHstufe(4, 27, 4) = 18.6

        mHstufe(4, 28, 1) = 28.17
        mHstufe(4, 28, 2) = 24.5
        mHstufe(4, 28, 3) = 21.45
        mHstufe(4, 28, 4) = 18.87

        mHstufe(4, 29, 1) = 28.6
        mHstufe(4, 29, 2) = 24.85
        mHstufe(4, 29, 3) = 21.75
        mHstufe(4, 29, 4) = 19.17

        mHstufe(4, 30, 1) = 28.9
        mHstufe(4, 30, 2) = 25.15
        mHstufe(4, 30, 3) = 22.05
        mHstufe(4, 30, 4) = 19.43

        mHstufe(4, 31, 1) = 29.33
        mHstufe(4, 31, 2) = 25.5
        mHstufe(4, 31, 3) = 22.3
        mHstufe(4, 31, 4) = 19.63

        mHstufe(4, 32, 1) = 29.63
        mHstufe(4, 32, 2) = 25.8
        mHstufe(4, 32, 3) = 22.6
        mHstufe(4, 32, 4) = 19.9

        mHstufe(4, 33, 1) = 30.07
        mHstufe(4, 33, 2) = 26.15
        mHstufe(4, 33, 3) = 22.85
        mHstufe(4, 33, 4) = 20.07

        mHstufe(4, 34, 1) = 30.4
        mHstufe(4, 34, 2) = 26.4
        mHstufe(4, 34, 3) = 23.1
        mHstufe(4, 34, 4) = 20.33

        mHstufe(4, 35, 1) = 30.7
        mHstufe(4, 35, 2) = 26.7
        mHstufe(4, 35, 3) = 23.35
        mHstufe(4, 35, 4) = 20.53

        mHstufe(4, 36, 1) = 31.03
        mHstufe(4, 36, 2) = 26.95
        mHstufe(4, 36, 3) = 23.55
        mHstufe(4, 36, 4) = 20.73

        mHstufe(4, 37, 1) = 31.2
        mHstufe(4, 37, 2) = 27.2
        mHstufe(4, 37, 3) = 23.8
        mHstufe(4, 37, 4) = 20.9

        mHstufe(4, 38, 1) = 31.53
        mHstufe(4, 38, 2) = 27.45
        mHstufe(4, 38, 3) = 24.05
        mHstufe(4, 38, 4) = 21.17

        mHstufe(4, 39, 1) = 31.87
        mHstufe(4, 39, 2) = 27.7
        mHstufe(4, 39, 3) = 24.25
        mHstufe(4, 39, 4) = 21.33

        mHstufe(4, 40, 1) = 32.07
        mHstufe(4, 40, 2) = 27.9
        mHstufe(4, 40, 3) = 24.45
        mHstufe(4, 40, 4) = 21.53

        mHstufe(4, 41, 1) = 32.4
        mHstufe(4, 41, 2) = 28.15
        mHstufe(4, 41, 3) = 24.65
        mHstufe(4, 41, 4) = 21.7

        mHstufe(4, 42, 1) = 32.6
        mHstufe(4, 42, 2) = 28.35
        mHstufe(4, 42, 3) = 24.8
        mHstufe(4, 42, 4) = 21.83

        mHstufe(4, 43, 1) = 32.93
        mHstufe(4, 43, 2) = 28.6
        mHstufe(4, 43, 3) = 25.0
        mHstufe(4, 43, 4) = 22.0

        mHstufe(4, 44, 1) = 33.13
        mHstufe(4, 44, 2) = 28.8
        mHstufe(4, 44, 3) = 25.2
        mHstufe(4, 44, 4) = 22.17

        mHstufe(4, 45, 1) = 33.33
        mHstufe(4, 45, 2) = 29.0
        mHstufe(4, 45, 3) = 25.4
        mHstufe(4, 45, 4) = 22.37

        mHstufe(4, 46, 1) = 33.53
        mHstufe(4, 46, 2) = 29.2
        mHstufe(4, 46, 3) = 25.55
        mHstufe(4, 46, 4) = 22.47

        mHstufe(4, 47, 1) = 33.77
        mHstufe(4, 47, 2) = 29.35
        mHstufe(4, 47, 3) = 25.7
        mHstufe(4, 47, 4) = 22.63

        mHstufe(4, 48, 1) = 33.97
        mHstufe(4, 48, 2) = 29.55
        mHstufe(4, 48, 3) = 25.85
        mHstufe(4, 48, 4) = 22.73

        mHstufe(4, 49, 1) = 34.17
        mHstufe(4, 49, 2) = 29.75
        mHstufe(4, 49, 3) = 26.05
        mHstufe(4, 49, 4) = 22.9

        mHstufe(4, 50, 1) = 34.4
        mHstufe(4, 50, 2) = 29.9
        mHstufe(4, 50, 3) = 26.15
        mHstufe(4, 50, 4) = 23.03

        mHstufe(4, 51, 1) = 34.6
        mHstufe(4, 51, 2) = 30.1
        mHstufe(4, 51, 3) = 26.35
        mHstufe(4, 51, 4) = 23.2

        mHstufe(4, 52, 1) = 34.83
        mHstufe(4, 52, 2) = 30.25
        mHstufe(4, 52, 3) = 26.45
        mHstufe(4, 52, 4) = 23.3

        mHstufe(4, 53, 1) = 35.03
        mHstufe(4, 53, 2) = 30.45
        mHstufe(4, 53, 3) = 26.65
        mHstufe(4, 53, 4) = 23.47

        mHstufe(4, 54, 1) = 35.13
        mHstufe(4, 54, 2) = 30.55
        mHstufe(4, 54, 3) = 26.75
        mHstufe(4, 54, 4) = 23.57

        mHstufe(4, 55, 1) = 35.33
        mHstufe(4, 55, 2) = 30.75
        mHstufe(4, 55, 3) = 26.9
        mHstufe(4, 55, 4) = 23.67

        mHstufe(4, 56, 1) = 35.57
        mHstufe(4, 56, 2) = 30.9
        mHstufe(4, 56, 3) = 27.0
        mHstufe(4, 56, 4) = 23.77

        mHstufe(4, 57, 1) = 35.67
        mHstufe(4, 57, 2) = 31.0
        mHstufe(4, 57, 3) = 27.15
        mHstufe(4, 57, 4) = 23.93

        mHstufe(4, 58, 1) = 35.87
        mHstufe(4, 58, 2) = 31.2
        mHstufe(4, 58, 3) = 27.3
        mHstufe(4, 58, 4) = 24.0

        mHstufe(4, 59, 1) = 35.97
        mHstufe(4, 59, 2) = 31.3
        mHstufe(4, 59, 3) = 27.4
        mHstufe(4, 59, 4) = 24.1

        mHstufe(4, 60, 1) = 36.2
        mHstufe(4, 60, 2) = 31.45
        mHstufe(4, 60, 3) = 27.5
        mHstufe(4, 60, 4) = 24.2

        mHstufe(4, 61, 1) = 36.27
        mHstufe(4, 61, 2) = 31.6
        mHstufe(4, 61, 3) = 27.65
        mHstufe(4, 61, 4) = 24.3

        mHstufe(4, 62, 1) = 36.5
        mHstufe(4, 62, 2) = 31.75
        mHstufe(4, 62, 3) = 27.8
        mHstufe(4, 62, 4) = 24.47

        mHstufe(4, 63, 1) = 36.6
        mHstufe(4, 63, 2) = 31.85
        mHstufe(4, 63, 3) = 27.9
        mHstufe(4, 63, 4) = 24.57

        mHstufe(4, 64, 1) = 36.83
        mHstufe(4, 64, 2) = 32.0
        mHstufe(4, 64, 3) = 27.95
        mHstufe(4, 64, 4) = 24.6

        mHstufe(4, 65, 1) = 36.93
        mHstufe(4, 65, 2) = 32.1
        mHstufe(4, 65, 3) = 28.1
        mHstufe(4, 65, 4) = 24.73

        mHstufe(4, 66, 1) = 37.03
        mHstufe(4, 66, 2) = 32.2
        mHstufe(4, 66, 3) = 28.2
        mHstufe(4, 66, 4) = 24.83

        mHstufe(4, 67, 1) = 37.27
        mHstufe(4, 67, 2) = 32.35
        mHstufe(4, 67, 3) = 28.3
        mHstufe(4, 67, 4) = 24.93

        mHstufe(4, 68, 1) = 37.37
        mHstufe(4, 68, 2) = 32.45
        mHstufe(4, 68, 3) = 28.4
        mHstufe(4, 68, 4) = 25.03

        mHstufe(4, 69, 1) = 37.43
        mHstufe(4, 69, 2) = 32.6
        mHstufe(4, 69, 3) = 28.55
        mHstufe(4, 69, 4) = 25.1

        mHstufe(4, 70, 1) = 37.53
        mHstufe(4, 70, 2) = 32.7
        mHstufe(4, 70, 3) = 28.65
        mHstufe(4, 70, 4) = 25.2

        mHstufe(4, 71, 1) = 37.77
        mHstufe(4, 71, 2) = 32.85
        mHstufe(4, 71, 3) = 28.75
        mHstufe(4, 71, 4) = 25.3

        mHstufe(4, 72, 1) = 37.87
        mHstufe(4, 72, 2) = 32.95
        mHstufe(4, 72, 3) = 28.8
        mHstufe(4, 72, 4) = 25.3

        mHstufe(4, 73, 1) = 37.97
        mHstufe(4, 73, 2) = 33.05
        mHstufe(4, 73, 3) = 28.9
        mHstufe(4, 73, 4) = 25.4

        mHstufe(4, 74, 1) = 38.1
        mHstufe(4, 74, 2) = 33.1
        mHstufe(4, 74, 3) = 28.95
        mHstufe(4, 74, 4) = 25.5

        mHstufe(4, 75, 1) = 38.2
        mHstufe(4, 75, 2) = 33.2
        mHstufe(4, 75, 3) = 29.05
        mHstufe(4, 75, 4) = 25.57

        mHstufe(4, 76, 1) = 38.3
        mHstufe(4, 76, 2) = 33.3
        mHstufe(4, 76, 3) = 29.15
        mHstufe(4, 76, 4) = 25.67

        mHstufe(4, 77, 1) = 38.4
        mHstufe(4, 77, 2) = 33.4
        mHstufe(4, 77, 3) = 29.25
        mHstufe(4, 77, 4) = 25.77

        mHstufe(4, 78, 1) = 38.5
        mHstufe(4, 78, 2) = 33.5
        mHstufe(4, 78, 3) = 29.35
        mHstufe(4, 78, 4) = 25.83

        mHstufe(4, 79, 1) = 38.6
        mHstufe(4, 79, 2) = 33.6
        mHstufe(4, 79, 3) = 29.4
        mHstufe(4, 79, 4) = 25.87

        mHstufe(4, 80, 1) = 38.83
        mHstufe(4, 80, 2) = 33.75
        mHstufe(4, 80, 3) = 29.5
        mHstufe(4, 80, 4) = 25.93

        mHstufe(4, 81, 1) = 38.93
        mHstufe(4, 81, 2) = 33.85
        mHstufe(4, 81, 3) = 29.6
        mHstufe(4, 81, 4) = 26.03

        mHstufe(4, 82, 1) = 38.93
        mHstufe(4, 82, 2) = 33.85
        mHstufe(4, 82, 3) = 29.65
        mHstufe(4, 82, 4) = 26.13

        mHstufe(4, 83, 1) = 39.03
        mHstufe(4, 83, 2) = 33.95
        mHstufe(4, 83, 3) = 29.75
        mHstufe(4, 83, 4) = 26.2

        mHstufe(4, 84, 1) = 39.13
        mHstufe(4, 84, 2) = 34.05
        mHstufe(4, 84, 3) = 29.8
        mHstufe(4, 84, 4) = 26.23

        mHstufe(4, 85, 1) = 39.23
        mHstufe(4, 85, 2) = 34.15
        mHstufe(4, 85, 3) = 29.9
        mHstufe(4, 85, 4) = 26.3

        mHstufe(4, 86, 1) = 39.33
        mHstufe(4, 86, 2) = 34.25
        mHstufe(4, 86, 3) = 30.0
        mHstufe(4, 86, 4) = 26.4

        mHstufe(4, 87, 1) = 39.47
        mHstufe(4, 87, 2) = 34.3
        mHstufe(4, 87, 3) = 30.0
        mHstufe(4, 87, 4) = 26.4

        mHstufe(4, 88, 1) = 39.57
        mHstufe(4, 88, 2) = 34.4
        mHstufe(4, 88, 3) = 30.1
        mHstufe(4, 88, 4) = 26.5

        mHstufe(4, 89, 1) = 39.67
        mHstufe(4, 89, 2) = 34.5
        mHstufe(4, 89, 3) = 30.2
        mHstufe(4, 89, 4) = 26.57

        mHstufe(4, 90, 1) = 39.77
        mHstufe(4, 90, 2) = 34.6
        mHstufe(4, 90, 3) = 30.25
        mHstufe(4, 90, 4) = 26.6

        ' Group 5 starts here; it is the highest group index the arrays can hold. HDStufe_m(5,
        ' 3.0, 4) reads 9.53 from this row and subtracts 11 - 3 = 8, returning 1.53 m.
        mHstufe(5, 11, 1) = 14.23
        mHstufe(5, 11, 2) = 12.4
        mHstufe(5, 11, 3) = 10.85
        mHstufe(5, 11, 4) = 9.53

        mHstufe(5, 12, 1) = 15.3
        mHstufe(5, 12, 2) = 13.3
        mHstufe(5, 12, 3) = 11.65
        mHstufe(5, 12, 4) = 10.27

        mHstufe(5, 13, 1) = 16.27
        mHstufe(5, 13, 2) = 14.1
        mHstufe(5, 13, 3) = 12.35
        mHstufe(5, 13, 4) = 10.9

        mHstufe(5, 14, 1) = 17.1
        mHstufe(5, 14, 2) = 14.85
        mHstufe(5, 14, 3) = 13.0
        mHstufe(5, 14, 4) = 11.47

        mHstufe(5, 15, 1) = 17.83
        mHstufe(5, 15, 2) = 15.5
        mHstufe(5, 15, 3) = 13.6
        mHstufe(5, 15, 4) = 12.0

        mHstufe(5, 16, 1) = 18.57
        mHstufe(5, 16, 2) = 16.15
        mHstufe(5, 16, 3) = 14.15
        mHstufe(5, 16, 4) = 12.47

        mHstufe(5, 17, 1) = 19.33
        mHstufe(5, 17, 2) = 16.75
        mHstufe(5, 17, 3) = 14.65
        mHstufe(5, 17, 4) = 12.93

        mHstufe(5, 18, 1) = 19.97
        mHstufe(5, 18, 2) = 17.3
        mHstufe(5, 18, 3) = 15.1
        mHstufe(5, 18, 4) = 13.3

        mHstufe(5, 19, 1) = 20.47
        mHstufe(5, 19, 2) = 17.8
        mHstufe(5, 19, 3) = 15.6
        mHstufe(5, 19, 4) = 13.73

        mHstufe(5, 20, 1) = 21.0
        mHstufe(5, 20, 2) = 18.25
        mHstufe(5, 20, 3) = 15.95
        mHstufe(5, 20, 4) = 14.03

        mHstufe(5, 21, 1) = 21.53
        mHstufe(5, 21, 2) = 18.7
        mHstufe(5, 21, 3) = 16.35
        mHstufe(5, 21, 4) = 14.4

        mHstufe(5, 22, 1) = 21.93
        mHstufe(5, 22, 2) = 19.1
        mHstufe(5, 22, 3) = 16.75
        mHstufe(5, 22, 4) = 14.73

        mHstufe(5, 23, 1) = 22.5
        mHstufe(5, 23, 2) = 19.5
        mHstufe(5, 23, 3) = 17.05
        mHstufe(5, 23, 4) = 15.03

        mHstufe(5, 24, 1) = 22.77
        mHstufe(5, 24, 2) = 19.85
        mHstufe(5, 24, 3) = 17.4
        mHstufe(5, 24, 4) = 15.3

        mHstufe(5, 25, 1) = 23.2
        mHstufe(5, 25, 2) = 20.2
        mHstufe(5, 25, 3) = 17.7
        mHstufe(5, 25, 4) = 15.57

        mHstufe(5, 26, 1) = 23.63
        mHstufe(5, 26, 2) = 20.55
        mHstufe(5, 26, 3) = 17.95
        mHstufe(5, 26, 4) = 15.77

        mHstufe(5, 27, 1) = 23.93
        mHstufe(5, 27, 2) = 20.85
        mHstufe(5, 27, 3) = 18.25
        mHstufe(5, 27, 4) = 16.03

        mHstufe(5, 28, 1) = 24.27
        mHstufe(5, 28, 2) = 21.1
        mHstufe(5, 28, 3) = 18.45
        mHstufe(5, 28, 4) = 16.23

        mHstufe(5, 29, 1) = 24.57
        mHstufe(5, 29, 2) = 21.4
        mHstufe(5, 29, 3) = 18.75
        mHstufe(5, 29, 4) = 16.5

        mHstufe(5, 30, 1) = 24.9
        mHstufe(5, 30, 2) = 21.65
        mHstufe(5, 30, 3) = 18.95
        mHstufe(5, 30, 4) = 16.67

        mHstufe(5, 31, 1) = 25.23
        mHstufe(5, 31, 2) = 21.9
        mHstufe(5, 31, 3) = 19.15
        mHstufe(5, 31, 4) = 16.87

        mHstufe(5, 32, 1) = 25.43
        mHstufe(5, 32, 2) = 22.1
        mHstufe(5, 32, 3) = 19.35
        mHstufe(5, 32, 4) = 17.03

        mHstufe(5, 33, 1) = 25.77
        mHstufe(5, 33, 2) = 22.35
        mHstufe(5, 33, 3) = 19.55
        mHstufe(5, 33, 4) = 17.23

        mHstufe(5, 34, 1) = 25.97
        mHstufe(5, 34, 2) = 22.55
        mHstufe(5, 34, 3) = 19.75
        mHstufe(5, 34, 4) = 17.4

        mHstufe(5, 35, 1) = 26.17
        mHstufe(5, 35, 2) = 22.75
        mHstufe(5, 35, 3) = 19.9
        mHstufe(5, 35, 4) = 17.5

        mHstufe(5, 36, 1) = 26.37
        mHstufe(5, 36, 2) = 22.95
        mHstufe(5, 36, 3) = 20.1
        mHstufe(5, 36, 4) = 17.7

        mHstufe(5, 37, 1) = 26.57
        mHstufe(5, 37, 2) = 23.15
        mHstufe(5, 37, 3) = 20.25
        mHstufe(5, 37, 4) = 17.8

        mHstufe(5, 38, 1) = 26.8
        mHstufe(5, 38, 2) = 23.3
        mHstufe(5, 38, 3) = 20.4
        mHstufe(5, 38, 4) = 17.97

        mHstufe(5, 39, 1) = 27.0
        mHstufe(5, 39, 2) = 23.5
        mHstufe(5, 39, 3) = 20.55
        mHstufe(5, 39, 4) = 18.07

        mHstufe(5, 40, 1) = 27.23
        mHstufe(5, 40, 2) = 23.65
        mHstufe(5, 40, 3) = 20.7
        mHstufe(5, 40, 4) = 18.23

        mHstufe(5, 41, 1) = 27.43
        mHstufe(5, 41, 2) = 23.85
        mHstufe(5, 41, 3) = 20.85
        mHstufe(5, 41, 4) = 18.33

        mHstufe(5, 42, 1) = 27.53
        mHstufe(5, 42, 2) = 23.95
        mHstufe(5, 42, 3) = 20.95
        mHstufe(5, 42, 4) = 18.43

        mHstufe(5, 43, 1) = 27.77
        mHstufe(5, 43, 2) = 24.1
        mHstufe(5, 43, 3) = 21.1
        mHstufe(5, 43, 4) = 18.6

        mHstufe(5, 44, 1) = 27.83
        mHstufe(5, 44, 2) = 24.25
        mHstufe(5, 44, 3) = 21.25
        mHstufe(5, 44, 4) = 18.7

        mHstufe(5, 45, 1) = 28.07
        mHstufe(5, 45, 2) = 24.4
        mHstufe(5, 45, 3) = 21.35
        mHstufe(5, 45, 4) = 18.8

        mHstufe(5, 46, 1) = 28.17
        mHstufe(5, 46, 2) = 24.5
        mHstufe(5, 46, 3) = 21.45
        mHstufe(5, 46, 4) = 18.87

        mHstufe(5, 47, 1) = 28.4
        mHstufe(5, 47, 2) = 24.65
        mHstufe(5, 47, 3) = 21.55
        mHstufe(5, 47, 4) = 18.97

        mHstufe(5, 48, 1) = 28.5
        mHstufe(5, 48, 2) = 24.75
        mHstufe(5, 48, 3) = 21.65
        mHstufe(5, 48, 4) = 19.07

        mHstufe(5, 49, 1) = 28.57
        mHstufe(5, 49, 2) = 24.9
        mHstufe(5, 49, 3) = 21.8
        mHstufe(5, 49, 4) = 19.17

        ' Row (5, 50): a stage-3 request at 50 cm returns 21.9 m, and any mean diameter from 49.5
        ' up to just below 50.5 cm reads this same row in HDStufe_m.
        mHstufe(5, 50, 1) = 28.8
        mHstufe(5, 50, 2) = 25.05
        mHstufe(5, 50, 3) = 21.9
        mHstufe(5, 50, 4) = 19.27

        mHstufe(5, 51, 1) = 28.9
        mHstufe(5, 51, 2) = 25.15
        mHstufe(5, 51, 3) = 22.0
        mHstufe(5, 51, 4) = 19.33

        mHstufe(5, 52, 1) = 29.0
        mHstufe(5, 52, 2) = 25.25
        mHstufe(5, 52, 3) = 22.05
        mHstufe(5, 52, 4) = 19.37

        mHstufe(5, 53, 1) = 29.13
        mHstufe(5, 53, 2) = 25.3
        mHstufe(5, 53, 3) = 22.15
        mHstufe(5, 53, 4) = 19.53

        mHstufe(5, 54, 1) = 29.23
        mHstufe(5, 54, 2) = 25.4
        mHstufe(5, 54, 3) = 22.25
        mHstufe(5, 54, 4) = 19.6

        mHstufe(5, 55, 1) = 29.33
        mHstufe(5, 55, 2) = 25.5
        mHstufe(5, 55, 3) = 22.3
        mHstufe(5, 55, 4) = 19.63

        mHstufe(5, 56, 1) = 29.43
        mHstufe(5, 56, 2) = 25.6
        mHstufe(5, 56, 3) = 22.4
        mHstufe(5, 56, 4) = 19.7

        mHstufe(5, 57, 1) = 29.53
        mHstufe(5, 57, 2) = 25.7
        mHstufe(5, 57, 3) = 22.5
        mHstufe(5, 57, 4) = 19.8

        mHstufe(5, 58, 1) = 29.63
        mHstufe(5, 58, 2) = 25.8
        mHstufe(5, 58, 3) = 22.6
        mHstufe(5, 58, 4) = 19.9

        mHstufe(5, 59, 1) = 29.77
        mHstufe(5, 59, 2) = 25.85
        mHstufe(5, 59, 3) = 22.6
        mHstufe(5, 59, 4) = 19.9

        mHstufe(5, 60, 1) = 29.87
        mHstufe(5, 60, 2) = 25.95
        mHstufe(5, 60, 3) = 22.7
        mHstufe(5, 60, 4) = 20.0

        mHstufe(5, 61, 1) = 29.97
        mHstufe(5, 61, 2) = 26.05
        mHstufe(5, 61, 3) = 22.8
        mHstufe(5, 61, 4) = 20.07

        mHstufe(5, 62, 1) = 30.07
        mHstufe(5, 62, 2) = 26.15
        mHstufe(5, 62, 3) = 22.9
        mHstufe(5, 62, 4) = 20.17

        mHstufe(5, 63, 1) = 30.17
        mHstufe(5, 63, 2) = 26.25
        mHstufe(5, 63, 3) = 22.95
        mHstufe(5, 63, 4) = 20.17

        mHstufe(5, 64, 1) = 30.3
        mHstufe(5, 64, 2) = 26.3
        mHstufe(5, 64, 3) = 23.0
        mHstufe(5, 64, 4) = 20.27

        mHstufe(5, 65, 1) = 30.27
        mHstufe(5, 65, 2) = 26.35
        mHstufe(5, 65, 3) = 23.05
        mHstufe(5, 65, 4) = 20.27

        mHstufe(5, 66, 1) = 30.37
        mHstufe(5, 66, 2) = 26.45
        mHstufe(5, 66, 3) = 23.15
        mHstufe(5, 66, 4) = 20.37

        mHstufe(5, 67, 1) = 30.5
        mHstufe(5, 67, 2) = 26.5
        mHstufe(5, 67, 3) = 23.2
        mHstufe(5, 67, 4) = 20.43

        mHstufe(5, 68, 1) = 30.6
        mHstufe(5, 68, 2) = 26.6
        mHstufe(5, 68, 3) = 23.25
        mHstufe(5, 68, 4) = 20.43

        mHstufe(5, 69, 1) = 30.6
        mHstufe(5, 69, 2) = 26.6
        mHstufe(5, 69, 3) = 23.3
        mHstufe(5, 69, 4) = 20.53

        mHstufe(5, 70, 1) = 30.7
        mHstufe(5, 70, 2) = 26.7
        mHstufe(5, 70, 3) = 23.35
        mHstufe(5, 70, 4) = 20.53

        mHstufe(5, 71, 1) = 30.8
        mHstufe(5, 71, 2) = 26.8
        mHstufe(5, 71, 3) = 23.45
        mHstufe(5, 71, 4) = 20.63

        mHstufe(5, 72, 1) = 30.8
        mHstufe(5, 72, 2) = 26.8
        mHstufe(5, 72, 3) = 23.45
        mHstufe(5, 72, 4) = 20.63

        mHstufe(5, 73, 1) = 31.03
        mHstufe(5, 73, 2) = 26.95
        mHstufe(5, 73, 3) = 23.55
        mHstufe(5, 73, 4) = 20.73

        mHstufe(5, 74, 1) = 31.0
        mHstufe(5, 74, 2) = 27.0
        mHstufe(5, 74, 3) = 23.65
        mHstufe(5, 74, 4) = 20.8

        mHstufe(5, 75, 1) = 31.13
        mHstufe(5, 75, 2) = 27.05
        mHstufe(5, 75, 3) = 23.65
        mHstufe(5, 75, 4) = 20.83

        mHstufe(5, 76, 1) = 31.23
        mHstufe(5, 76, 2) = 27.15
        mHstufe(5, 76, 3) = 23.75
        mHstufe(5, 76, 4) = 20.9

        mHstufe(5, 77, 1) = 31.23
        mHstufe(5, 77, 2) = 27.15
        mHstufe(5, 77, 3) = 23.75
        mHstufe(5, 77, 4) = 20.9

        mHstufe(5, 78, 1) = 31.33
        mHstufe(5, 78, 2) = 27.25
        mHstufe(5, 78, 3) = 23.8
        mHstufe(5, 78, 4) = 20.93

        mHstufe(5, 79, 1) = 31.33
        mHstufe(5, 79, 2) = 27.25
        mHstufe(5, 79, 3) = 23.85
        mHstufe(5, 79, 4) = 21.0

        mHstufe(5, 80, 1) = 31.33
        mHstufe(5, 80, 2) = 27.25
        mHstufe(5, 80, 3) = 23.85
        mHstufe(5, 80, 4) = 21.0

        mHstufe(5, 81, 1) = 31.43
        mHstufe(5, 81, 2) = 27.35
        mHstufe(5, 81, 3) = 23.95
        mHstufe(5, 81, 4) = 21.07

        mHstufe(5, 82, 1) = 31.43
        mHstufe(5, 82, 2) = 27.35
        mHstufe(5, 82, 3) = 23.95
        mHstufe(5, 82, 4) = 21.07

        mHstufe(5, 83, 1) = 31.53
        mHstufe(5, 83, 2) = 27.45
        mHstufe(5, 83, 3) = 24.0
        mHstufe(5, 83, 4) = 21.1

        mHstufe(5, 84, 1) = 31.53
        mHstufe(5, 84, 2) = 27.45
        mHstufe(5, 84, 3) = 24.05
        mHstufe(5, 84, 4) = 21.17

        mHstufe(5, 85, 1) = 31.67
        mHstufe(5, 85, 2) = 27.5
        mHstufe(5, 85, 3) = 24.05
        mHstufe(5, 85, 4) = 21.17

        mHstufe(5, 86, 1) = 31.63
        mHstufe(5, 86, 2) = 27.55
        mHstufe(5, 86, 3) = 24.15
        mHstufe(5, 86, 4) = 21.27

        mHstufe(5, 87, 1) = 31.77
        mHstufe(5, 87, 2) = 27.6
        mHstufe(5, 87, 3) = 24.15
        mHstufe(5, 87, 4) = 21.27

        mHstufe(5, 88, 1) = 31.73
        mHstufe(5, 88, 2) = 27.65
        mHstufe(5, 88, 3) = 24.2
        mHstufe(5, 88, 4) = 21.27

        mHstufe(5, 89, 1) = 31.87
        mHstufe(5, 89, 2) = 27.7
        mHstufe(5, 89, 3) = 24.2
        mHstufe(5, 89, 4) = 21.3

        ' Last row written to mHstufe; from here on only ueberH is filled.
        mHstufe(5, 90, 1) = 31.87
        mHstufe(5, 90, 2) = 27.7
        mHstufe(5, 90, 3) = 24.25
        mHstufe(5, 90, 4) = 21.37


        'Die Übergangshoehen zwischen 1 u 2 u 3 u 4 PP EB-Baumartengruppe AB
        '1983

        ueberH(1, 11, 1) = 15.0
        ' Boundary table for GetHoehenStufe, which reads columns 3, 2 and 1. In this first row the
        ' boundaries 15.0, 12.6 and 11.6 each fall between neighbouring stage heights of
        ' mHstufe(1, 11) = 15.8, 13.8, 12.1, 10.63, so each tabulated height is classed back into
        ' its own stage. For example, 13.8 exceeds 11.6 and 12.6 but not 15.0, giving stage 2.
        ueberH(1, 11, 2) = 12.6
        ueberH(1, 11, 3) = 11.6
        ueberH(1, 11, 4) = 8.7

        ueberH(1, 12, 1) = 16.1
        ueberH(1, 12, 2) = 13.4
        ueberH(1, 12, 3) = 12.4
        ueberH(1, 12, 4) = 9.3

        ueberH(1, 13, 1) = 17.0
        ueberH(1, 13, 2) = 14.2
        ueberH(1, 13, 3) = 13.1
        ueberH(1, 13, 4) = 9.8

        ueberH(1, 14, 1) = 17.9
        ueberH(1, 14, 2) = 15.0
        ueberH(1, 14, 3) = 13.8
        ueberH(1, 14, 4) = 10.4

        ueberH(1, 15, 1) = 18.8
        ueberH(1, 15, 2) = 15.7
        ueberH(1, 15, 3) = 14.5
        ueberH(1, 15, 4) = 10.9

        ueberH(1, 16, 1) = 19.7
        ueberH(1, 16, 2) = 16.4
        ueberH(1, 16, 3) = 15.2
        ueberH(1, 16, 4) = 11.4

        ueberH(1, 17, 1) = 20.5
        ueberH(1, 17, 2) = 17.1
        ueberH(1, 17, 3) = 15.8
        ueberH(1, 17, 4) = 11.8

        ueberH(1, 18, 1) = 21.2
        ueberH(1, 18, 2) = 17.7
        ueberH(1, 18, 3) = 16.4
        ueberH(1, 18, 4) = 12.3

        ueberH(1, 19, 1) = 21.9
        ueberH(1, 19, 2) = 18.3
        ueberH(1, 19, 3) = 16.9
        ueberH(1, 19, 4) = 12.7

        ' Row (1, 20): a mean height of 18 m exceeds 17.5 but not 18.9 and gets stage 3. 19 m
        ' stays only within 22.7 and gets stage 2, and 23 m exceeds all three boundaries and gets
        ' stage 1.
        ueberH(1, 20, 1) = 22.7
        ueberH(1, 20, 2) = 18.9
        ueberH(1, 20, 3) = 17.5
        ueberH(1, 20, 4) = 13.1

        ueberH(1, 21, 1) = 23.3
        ueberH(1, 21, 2) = 19.5
        ueberH(1, 21, 3) = 18.0
        ueberH(1, 21, 4) = 13.5

        ueberH(1, 22, 1) = 24.0
        ueberH(1, 22, 2) = 20.0
        ueberH(1, 22, 3) = 18.5
        ueberH(1, 22, 4) = 13.9

        ueberH(1, 23, 1) = 24.6
        ueberH(1, 23, 2) = 20.5
        ueberH(1, 23, 3) = 19.0
        ueberH(1, 23, 4) = 14.2

        ueberH(1, 24, 1) = 25.2
        ueberH(1, 24, 2) = 21.0
        ueberH(1, 24, 3) = 19.4
        ueberH(1, 24, 4) = 14.6

        ueberH(1, 25, 1) = 25.8
        ueberH(1, 25, 2) = 21.5
        ueberH(1, 25, 3) = 19.9
        ueberH(1, 25, 4) = 14.9

        ueberH(1, 26, 1) = 26.3
        ueberH(1, 26, 2) = 22.0
        ueberH(1, 26, 3) = 20.3
        ueberH(1, 26, 4) = 15.2

        ueberH(1, 27, 1) = 26.9
        ueberH(1, 27, 2) = 22.5
        ueberH(1, 27, 3) = 20.7
        ueberH(1, 27, 4) = 15.5

        ueberH(1, 28, 1) = 27.4
        ueberH(1, 28, 2) = 22.9
        ueberH(1, 28, 3) = 21.1
        ueberH(1, 28, 4) = 15.8

        ueberH(1, 29, 1) = 27.9
        ueberH(1, 29, 2) = 23.3
        ueberH(1, 29, 3) = 21.5
        ueberH(1, 29, 4) = 16.1

        ueberH(1, 30, 1) = 28.4
        ueberH(1, 30, 2) = 23.7
        ueberH(1, 30, 3) = 21.9
        ueberH(1, 30, 4) = 16.4

        ueberH(1, 31, 1) = 28.9
        ueberH(1, 31, 2) = 24.1
        ueberH(1, 31, 3) = 22.3
        ueberH(1, 31, 4) = 16.7

        ueberH(1, 32, 1) = 29.4
        ueberH(1, 32, 2) = 24.5
        ueberH(1, 32, 3) = 22.6
        ueberH(1, 32, 4) = 17.0

        ueberH(1, 33, 1) = 29.8
        ueberH(1, 33, 2) = 24.9
        ueberH(1, 33, 3) = 23.0
        ueberH(1, 33, 4) = 17.2

        ueberH(1, 34, 1) = 30.3
        ueberH(1, 34, 2) = 25.3
        ueberH(1, 34, 3) = 23.3
        ueberH(1, 34, 4) = 17.5

        ueberH(1, 35, 1) = 30.7
        ueberH(1, 35, 2) = 25.6
        ueberH(1, 35, 3) = 23.7
        ueberH(1, 35, 4) = 17.7

        ueberH(1, 36, 1) = 31.1
        ueberH(1, 36, 2) = 26.0
        ueberH(1, 36, 3) = 24.0
        ueberH(1, 36, 4) = 18.0

        ueberH(1, 37, 1) = 31.5
        ueberH(1, 37, 2) = 26.3
        ueberH(1, 37, 3) = 24.3
        ueberH(1, 37, 4) = 18.2

        ueberH(1, 38, 1) = 31.9
        ueberH(1, 38, 2) = 26.7
        ueberH(1, 38, 3) = 24.6
        ueberH(1, 38, 4) = 18.5

        ueberH(1, 39, 1) = 32.3
        ueberH(1, 39, 2) = 27.0
        ueberH(1, 39, 3) = 24.9
        ueberH(1, 39, 4) = 18.7

        ueberH(1, 40, 1) = 32.7
        ueberH(1, 40, 2) = 27.3
        ueberH(1, 40, 3) = 25.2
        ueberH(1, 40, 4) = 18.9

        ueberH(1, 41, 1) = 33.1
        ueberH(1, 41, 2) = 27.6
        ueberH(1, 41, 3) = 25.5
        ueberH(1, 41, 4) = 19.1

        ueberH(1, 42, 1) = 33.4
        ueberH(1, 42, 2) = 27.9
        ueberH(1, 42, 3) = 25.8
        ueberH(1, 42, 4) = 19.3

        ueberH(1, 43, 1) = 33.8
        ueberH(1, 43, 2) = 28.2
        ueberH(1, 43, 3) = 26.1
        ueberH(1, 43, 4) = 19.5

        ueberH(1, 44, 1) = 34.2
        ueberH(1, 44, 2) = 28.5
        ueberH(1, 44, 3) = 26.3
        ueberH(1, 44, 4) = 19.7

        ueberH(1, 45, 1) = 34.5
        ueberH(1, 45, 2) = 28.8
        ueberH(1, 45, 3) = 26.6
        ueberH(1, 45, 4) = 19.9

        ueberH(1, 46, 1) = 34.8
        ueberH(1, 46, 2) = 29.1
        ueberH(1, 46, 3) = 26.8
        ueberH(1, 46, 4) = 20.1

        ueberH(1, 47, 1) = 35.1
        ueberH(1, 47, 2) = 29.3
        ueberH(1, 47, 3) = 27.1
        ueberH(1, 47, 4) = 20.3

        ueberH(1, 48, 1) = 35.5
        ueberH(1, 48, 2) = 29.6
        ueberH(1, 48, 3) = 27.3
        ueberH(1, 48, 4) = 20.5

        ueberH(1, 49, 1) = 35.8
        ueberH(1, 49, 2) = 29.9
        ueberH(1, 49, 3) = 27.6
        ueberH(1, 49, 4) = 20.7

        ueberH(1, 50, 1) = 36.1
        ueberH(1, 50, 2) = 30.1
        ueberH(1, 50, 3) = 27.8
        ueberH(1, 50, 4) = 20.9

        ueberH(1, 51, 1) = 36.4
        ueberH(1, 51, 2) = 30.4
        ueberH(1, 51, 3) = 28.0
        ueberH(1, 51, 4) = 21.0

        ueberH(1, 52, 1) = 36.7
        ueberH(1, 52, 2) = 30.6
        ueberH(1, 52, 3) = 28.3
        ueberH(1, 52, 4) = 21.2

        ueberH(1, 53, 1) = 37.0
        ueberH(1, 53, 2) = 30.9
        ueberH(1, 53, 3) = 28.5
        ueberH(1, 53, 4) = 21.4

        ueberH(1, 54, 1) = 37.3
        ueberH(1, 54, 2) = 31.1
        ueberH(1, 54, 3) = 28.7
        ueberH(1, 54, 4) = 21.5

        ueberH(1, 55, 1) = 37.5
        ueberH(1, 55, 2) = 31.3
        ueberH(1, 55, 3) = 28.9
        ueberH(1, 55, 4) = 21.7

        ueberH(1, 56, 1) = 37.8
        ueberH(1, 56, 2) = 31.6
        ueberH(1, 56, 3) = 29.1
        ueberH(1, 56, 4) = 21.9

        ueberH(1, 57, 1) = 38.1
        ueberH(1, 57, 2) = 31.8
        ueberH(1, 57, 3) = 29.3
        ueberH(1, 57, 4) = 22.0

        ueberH(1, 58, 1) = 38.3
        ueberH(1, 58, 2) = 32.0
        ueberH(1, 58, 3) = 29.5
        ueberH(1, 58, 4) = 22.2

        ueberH(1, 59, 1) = 38.6
        ueberH(1, 59, 2) = 32.2
        ueberH(1, 59, 3) = 29.7
        ueberH(1, 59, 4) = 22.3

        ' Row (1, 60): 30 m lies 0.1 m above the column-3 boundary of 29.9 and within 32.4, so it
        ' is stage 3. Exactly 29.9 m would be stage 4, because equality counts as not exceeding.
        ueberH(1, 60, 1) = 38.9
        ueberH(1, 60, 2) = 32.4
        ueberH(1, 60, 3) = 29.9
        ueberH(1, 60, 4) = 22.5

        ueberH(1, 61, 1) = 39.1
        ueberH(1, 61, 2) = 32.6
        ueberH(1, 61, 3) = 30.1
        ueberH(1, 61, 4) = 22.6

        ueberH(1, 62, 1) = 39.4
        ueberH(1, 62, 2) = 32.9
        ueberH(1, 62, 3) = 30.3
        ueberH(1, 62, 4) = 22.7

        ueberH(1, 63, 1) = 39.6
        ueberH(1, 63, 2) = 33.1
        ueberH(1, 63, 3) = 30.5
        ueberH(1, 63, 4) = 22.9

        ueberH(1, 64, 1) = 39.8
        ueberH(1, 64, 2) = 33.3
        ueberH(1, 64, 3) = 30.7
        ueberH(1, 64, 4) = 23.0

        ueberH(1, 65, 1) = 40.1
        ueberH(1, 65, 2) = 33.5
        ueberH(1, 65, 3) = 30.9
        ueberH(1, 65, 4) = 23.2

        ueberH(1, 66, 1) = 40.3
        ueberH(1, 66, 2) = 33.6
        ueberH(1, 66, 3) = 31.1
        ueberH(1, 66, 4) = 23.3

        ueberH(1, 67, 1) = 40.5
        ueberH(1, 67, 2) = 33.8
        ueberH(1, 67, 3) = 31.2
        ueberH(1, 67, 4) = 23.4

        ueberH(1, 68, 1) = 40.8
        ueberH(1, 68, 2) = 34.0
        ueberH(1, 68, 3) = 31.4
        ueberH(1, 68, 4) = 23.6

        ueberH(1, 69, 1) = 41.0
        ueberH(1, 69, 2) = 34.2
        ueberH(1, 69, 3) = 31.6
        ueberH(1, 69, 4) = 23.7

        ueberH(1, 70, 1) = 41.2
        ueberH(1, 70, 2) = 34.4
        ueberH(1, 70, 3) = 31.7
        ueberH(1, 70, 4) = 23.8

        ueberH(1, 71, 1) = 41.4
        ueberH(1, 71, 2) = 34.6
        ueberH(1, 71, 3) = 31.9
        ueberH(1, 71, 4) = 23.9

        ueberH(1, 72, 1) = 41.6
        ueberH(1, 72, 2) = 34.7
        ueberH(1, 72, 3) = 32.1
        ueberH(1, 72, 4) = 24.1

        ueberH(1, 73, 1) = 41.8
        ueberH(1, 73, 2) = 34.9
        ueberH(1, 73, 3) = 32.2
        ueberH(1, 73, 4) = 24.2

        ueberH(1, 74, 1) = 42.0
        ueberH(1, 74, 2) = 35.1
        ueberH(1, 74, 3) = 32.4
        ueberH(1, 74, 4) = 24.3

        ueberH(1, 75, 1) = 42.2
        ueberH(1, 75, 2) = 35.3
        ueberH(1, 75, 3) = 32.6
        ueberH(1, 75, 4) = 24.3

        ueberH(1, 76, 1) = 42.4
        ueberH(1, 76, 2) = 35.4
        ueberH(1, 76, 3) = 32.7
        ueberH(1, 76, 4) = 24.5

        ueberH(1, 77, 1) = 42.6
        ueberH(1, 77, 2) = 35.6
        ueberH(1, 77, 3) = 32.9
        ueberH(1, 77, 4) = 24.6

        ueberH(1, 78, 1) = 42.8
        ueberH(1, 78, 2) = 35.8
        ueberH(1, 78, 3) = 33.0
        ueberH(1, 78, 4) = 24.8

        ueberH(1, 79, 1) = 43.0
        ueberH(1, 79, 2) = 35.9
        ueberH(1, 79, 3) = 33.2
        ueberH(1, 79, 4) = 24.9

        ueberH(1, 80, 1) = 43.2
        ueberH(1, 80, 2) = 36.1
        ueberH(1, 80, 3) = 33.3
        ueberH(1, 80, 4) = 25.0

        ueberH(1, 81, 1) = 43.4
        ueberH(1, 81, 2) = 36.2
        ueberH(1, 81, 3) = 33.4
        ueberH(1, 81, 4) = 25.1

        ueberH(1, 82, 1) = 43.6
        ueberH(1, 82, 2) = 36.4
        ueberH(1, 82, 3) = 33.6
        ueberH(1, 82, 4) = 25.2

        ueberH(1, 83, 1) = 43.8
        ueberH(1, 83, 2) = 36.5
        ueberH(1, 83, 3) = 33.7
        ueberH(1, 83, 4) = 25.3

        ueberH(1, 84, 1) = 44.0
        ueberH(1, 84, 2) = 36.7
        ueberH(1, 84, 3) = 33.9
        ueberH(1, 84, 4) = 25.4

        ueberH(1, 85, 1) = 44.1
        ueberH(1, 85, 2) = 36.8
        ueberH(1, 85, 3) = 34.0
        ueberH(1, 85, 4) = 25.5

        ueberH(1, 86, 1) = 44.3
        ueberH(1, 86, 2) = 37.0
        ueberH(1, 86, 3) = 34.1
        ueberH(1, 86, 4) = 25.6

        ueberH(1, 87, 1) = 44.5
        ueberH(1, 87, 2) = 37.1
        ueberH(1, 87, 3) = 34.3
        ueberH(1, 87, 4) = 25.7

        ueberH(1, 88, 1) = 44.6
        ueberH(1, 88, 2) = 37.3
        ueberH(1, 88, 3) = 34.4
        ueberH(1, 88, 4) = 25.8

        ueberH(1, 89, 1) = 44.8
        ueberH(1, 89, 2) = 37.4
        ueberH(1, 89, 3) = 34.5
        ueberH(1, 89, 4) = 25.9

        ' Row (1, 90): GetHoehenStufe clamps before converting, so every mean diameter above 90 cm
        ' in group 1 is classified with these boundaries.
        ueberH(1, 90, 1) = 45.0
        ueberH(1, 90, 2) = 37.6
        ueberH(1, 90, 3) = 34.7
        ueberH(1, 90, 4) = 26.0

        ' Group 2 boundaries. A stand with a mean diameter of 7 cm is clamped to this 11 cm row: 9
        ' m is at most 10.3 and so is stage 4, while 10.5 m exceeds 10.3 but not 11.1 and so is
        ' stage 3.
        ueberH(2, 11, 1) = 13.3
        ueberH(2, 11, 2) = 11.1
        ueberH(2, 11, 3) = 10.3
        ueberH(2, 11, 4) = 7.7

        ueberH(2, 12, 1) = 14.5
        ueberH(2, 12, 2) = 12.1
        ueberH(2, 12, 3) = 11.2
        ueberH(2, 12, 4) = 8.4

        ueberH(2, 13, 1) = 15.6
        ueberH(2, 13, 2) = 13.1
        ueberH(2, 13, 3) = 12.1
        ueberH(2, 13, 4) = 9.0

        ueberH(2, 14, 1) = 16.7
        ueberH(2, 14, 2) = 13.9
        ueberH(2, 14, 3) = 12.9
        ueberH(2, 14, 4) = 9.6

        ueberH(2, 15, 1) = 17.7
        ueberH(2, 15, 2) = 14.8
        ueberH(2, 15, 3) = 13.6
        ueberH(2, 15, 4) = 10.2

        ueberH(2, 16, 1) = 18.6
        ueberH(2, 16, 2) = 15.5
        ueberH(2, 16, 3) = 14.3
        ueberH(2, 16, 4) = 10.7

        ueberH(2, 17, 1) = 19.5
        ueberH(2, 17, 2) = 16.2
        ueberH(2, 17, 3) = 15.0
        ueberH(2, 17, 4) = 11.2

        ueberH(2, 18, 1) = 20.3
        ueberH(2, 18, 2) = 16.9
        ueberH(2, 18, 3) = 15.6
        ueberH(2, 18, 4) = 11.7

        ueberH(2, 19, 1) = 21.1
        ueberH(2, 19, 2) = 17.6
        ueberH(2, 19, 3) = 16.2
        ueberH(2, 19, 4) = 12.2

        ueberH(2, 20, 1) = 21.8
        ueberH(2, 20, 2) = 18.2
        ueberH(2, 20, 3) = 16.8
        ueberH(2, 20, 4) = 12.6

        ueberH(2, 21, 1) = 22.5
        ueberH(2, 21, 2) = 18.8
        ueberH(2, 21, 3) = 17.3
        ueberH(2, 21, 4) = 13.0

        ueberH(2, 22, 1) = 23.2
        ueberH(2, 22, 2) = 19.3
        ueberH(2, 22, 3) = 17.8
        ueberH(2, 22, 4) = 13.4

        ueberH(2, 23, 1) = 23.8
        ueberH(2, 23, 2) = 19.9
        ueberH(2, 23, 3) = 18.3
        ueberH(2, 23, 4) = 13.7

        ueberH(2, 24, 1) = 24.4
        ueberH(2, 24, 2) = 20.4
        ueberH(2, 24, 3) = 18.8
        ueberH(2, 24, 4) = 14.1

        ueberH(2, 25, 1) = 25.0
        ueberH(2, 25, 2) = 20.8
        ueberH(2, 25, 3) = 19.2
        ueberH(2, 25, 4) = 14.4

        ueberH(2, 26, 1) = 25.5
        ueberH(2, 26, 2) = 21.3
        ueberH(2, 26, 3) = 19.7
        ueberH(2, 26, 4) = 14.7

        ueberH(2, 27, 1) = 26.0
        ueberH(2, 27, 2) = 21.7
        ueberH(2, 27, 3) = 20.1
        ueberH(2, 27, 4) = 15.0

        ueberH(2, 28, 1) = 26.5
        ueberH(2, 28, 2) = 22.2
        ueberH(2, 28, 3) = 20.5
        ueberH(2, 28, 4) = 15.3

        ueberH(2, 29, 1) = 27.0
        ueberH(2, 29, 2) = 22.6
        ueberH(2, 29, 3) = 20.8
        ueberH(2, 29, 4) = 15.6

        ueberH(2, 30, 1) = 27.5
        ueberH(2, 30, 2) = 22.9
        ueberH(2, 30, 3) = 21.2
        ueberH(2, 30, 4) = 15.9

        ueberH(2, 31, 1) = 27.9
        ueberH(2, 31, 2) = 23.3
        ueberH(2, 31, 3) = 21.5
        ueberH(2, 31, 4) = 16.1

        ueberH(2, 32, 1) = 28.3
        ueberH(2, 32, 2) = 23.7
        ueberH(2, 32, 3) = 21.8
        ueberH(2, 32, 4) = 16.4

        ueberH(2, 33, 1) = 28.8
        ueberH(2, 33, 2) = 24.0
        ueberH(2, 33, 3) = 22.2
        ueberH(2, 33, 4) = 16.6

        ueberH(2, 34, 1) = 29.2
        ueberH(2, 34, 2) = 24.3
        ueberH(2, 34, 3) = 22.5
        ueberH(2, 34, 4) = 16.8

        ueberH(2, 35, 1) = 29.5
        ueberH(2, 35, 2) = 24.7
        ueberH(2, 35, 3) = 22.8
        ueberH(2, 35, 4) = 17.1

        ueberH(2, 36, 1) = 29.9
        ueberH(2, 36, 2) = 25.0
        ueberH(2, 36, 3) = 23.0
        ueberH(2, 36, 4) = 17.3

        ueberH(2, 37, 1) = 30.3
        ueberH(2, 37, 2) = 25.3
        ueberH(2, 37, 3) = 23.3
        ueberH(2, 37, 4) = 17.5

        ueberH(2, 38, 1) = 30.6
        ueberH(2, 38, 2) = 25.5
        ueberH(2, 38, 3) = 23.6
        ueberH(2, 38, 4) = 17.7

        ueberH(2, 39, 1) = 30.9
        ueberH(2, 39, 2) = 25.8
        ueberH(2, 39, 3) = 23.8
        ueberH(2, 39, 4) = 17.9

        ueberH(2, 40, 1) = 31.2
        ueberH(2, 40, 2) = 26.1
        ueberH(2, 40, 3) = 24.1
        ueberH(2, 40, 4) = 18.1

        ueberH(2, 41, 1) = 31.6
        ueberH(2, 41, 2) = 26.3
        ueberH(2, 41, 3) = 24.3
        ueberH(2, 41, 4) = 18.2

        ueberH(2, 42, 1) = 31.9
        ueberH(2, 42, 2) = 26.6
        ueberH(2, 42, 3) = 24.5
        ueberH(2, 42, 4) = 18.4

        ueberH(2, 43, 1) = 32.1
        ueberH(2, 43, 2) = 26.8
        ueberH(2, 43, 3) = 24.8
        ueberH(2, 43, 4) = 18.6

        ueberH(2, 44, 1) = 32.4
        ueberH(2, 44, 2) = 27.1
        ueberH(2, 44, 3) = 25.0
        ueberH(2, 44, 4) = 18.7

        ueberH(2, 45, 1) = 32.7
        ueberH(2, 45, 2) = 27.3
        ueberH(2, 45, 3) = 25.2
        ueberH(2, 45, 4) = 18.9

        ueberH(2, 46, 1) = 33.0
        ueberH(2, 46, 2) = 27.5
        ueberH(2, 46, 3) = 25.4
        ueberH(2, 46, 4) = 19.0

        ueberH(2, 47, 1) = 33.2
        ueberH(2, 47, 2) = 27.7
        ueberH(2, 47, 3) = 25.6
        ueberH(2, 47, 4) = 19.2

        ueberH(2, 48, 1) = 33.5
        ueberH(2, 48, 2) = 27.9
        ueberH(2, 48, 3) = 25.8
        ueberH(2, 48, 4) = 19.3

        ueberH(2, 49, 1) = 33.7
        ueberH(2, 49, 2) = 28.1
        ueberH(2, 49, 3) = 26.0
        ueberH(2, 49, 4) = 19.5

        ueberH(2, 50, 1) = 33.9
        ueberH(2, 50, 2) = 28.3
        ueberH(2, 50, 3) = 26.2
        ueberH(2, 50, 4) = 19.6

        ueberH(2, 51, 1) = 34.2
        ueberH(2, 51, 2) = 28.5
        ueberH(2, 51, 3) = 26.3
        ueberH(2, 51, 4) = 19.8

        ueberH(2, 52, 1) = 34.4
        ueberH(2, 52, 2) = 28.7
        ueberH(2, 52, 3) = 26.5
        ueberH(2, 52, 4) = 19.9

        ueberH(2, 53, 1) = 34.6
        ueberH(2, 53, 2) = 28.9
        ueberH(2, 53, 3) = 26.7
        ueberH(2, 53, 4) = 20.0

        ueberH(2, 54, 1) = 34.8
        ueberH(2, 54, 2) = 29.1
        ueberH(2, 54, 3) = 26.8
        ueberH(2, 54, 4) = 20.1

        ueberH(2, 55, 1) = 35.0
        ueberH(2, 55, 2) = 29.2
        ueberH(2, 55, 3) = 27.0
        ueberH(2, 55, 4) = 20.2

        ueberH(2, 56, 1) = 35.2
        ueberH(2, 56, 2) = 29.4
        ueberH(2, 56, 3) = 27.2
        ueberH(2, 56, 4) = 20.4

        ueberH(2, 57, 1) = 35.4
        ueberH(2, 57, 2) = 29.6
        ueberH(2, 57, 3) = 27.3
        ueberH(2, 57, 4) = 20.5

        ueberH(2, 58, 1) = 35.6
        ueberH(2, 58, 2) = 29.7
        ueberH(2, 58, 3) = 27.5
        ueberH(2, 58, 4) = 20.6

        ueberH(2, 59, 1) = 35.8
        ueberH(2, 59, 2) = 29.9
        ueberH(2, 59, 3) = 27.6
        ueberH(2, 59, 4) = 20.7

        ' Row (2, 60): the boundaries 36.0, 30.0 and 27.7 separate the stage heights 38.0, 33.0,
        ' 28.85 and 25.4 of mHstufe(2, 60), so each of these returns its own stage: 38.0 is stage
        ' 1, 33.0 stage 2, 28.85 stage 3 and 25.4 stage 4.
        ueberH(2, 60, 1) = 36.0
        ueberH(2, 60, 2) = 30.0
        ueberH(2, 60, 3) = 27.7
        ueberH(2, 60, 4) = 20.8

        ueberH(2, 61, 1) = 36.2
        ueberH(2, 61, 2) = 30.2
        ueberH(2, 61, 3) = 27.9
        ueberH(2, 61, 4) = 20.9

        ueberH(2, 62, 1) = 36.3
        ueberH(2, 62, 2) = 30.3
        ueberH(2, 62, 3) = 28.0
        ueberH(2, 62, 4) = 21.0

        ueberH(2, 63, 1) = 36.5
        ueberH(2, 63, 2) = 30.5
        ueberH(2, 63, 3) = 28.1
        ueberH(2, 63, 4) = 21.1

        ueberH(2, 64, 1) = 36.7
        ueberH(2, 64, 2) = 30.6
        ueberH(2, 64, 3) = 28.3
        ueberH(2, 64, 4) = 21.2

        ueberH(2, 65, 1) = 36.8
        ueberH(2, 65, 2) = 30.8
        ueberH(2, 65, 3) = 28.4
        ueberH(2, 65, 4) = 21.3

        ueberH(2, 66, 1) = 37.0
        ueberH(2, 66, 2) = 30.9
        ueberH(2, 66, 3) = 28.5
        ueberH(2, 66, 4) = 21.4

        ueberH(2, 67, 1) = 37.2
        ueberH(2, 67, 2) = 31.0
        ueberH(2, 67, 3) = 28.6
        ueberH(2, 67, 4) = 21.5

        ueberH(2, 68, 1) = 37.3
        ueberH(2, 68, 2) = 31.2
        ueberH(2, 68, 3) = 28.8
        ueberH(2, 68, 4) = 21.6

        ueberH(2, 69, 1) = 37.5
        ueberH(2, 69, 2) = 31.3
        ueberH(2, 69, 3) = 28.9
        ueberH(2, 69, 4) = 21.7

        ueberH(2, 70, 1) = 37.6
        ueberH(2, 70, 2) = 31.4
        ueberH(2, 70, 3) = 29.0
        ueberH(2, 70, 4) = 21.7

        ueberH(2, 71, 1) = 37.8
        ueberH(2, 71, 2) = 31.5
        ueberH(2, 71, 3) = 29.1
        ueberH(2, 71, 4) = 21.8

        ueberH(2, 72, 1) = 37.9
        ueberH(2, 72, 2) = 31.6
        ueberH(2, 72, 3) = 29.2
        ueberH(2, 72, 4) = 21.9

        ueberH(2, 73, 1) = 38.0
        ueberH(2, 73, 2) = 31.8
        ueberH(2, 73, 3) = 29.3
        ueberH(2, 73, 4) = 22.0

        ueberH(2, 74, 1) = 38.2
        ueberH(2, 74, 2) = 31.9
        ueberH(2, 74, 3) = 29.4
        ueberH(2, 74, 4) = 22.1

        ueberH(2, 75, 1) = 38.3
        ueberH(2, 75, 2) = 32.0
        ueberH(2, 75, 3) = 29.5
        ueberH(2, 75, 4) = 22.1

        ueberH(2, 76, 1) = 38.4
        ueberH(2, 76, 2) = 32.1
        ueberH(2, 76, 3) = 29.6
        ueberH(2, 76, 4) = 22.2

        ueberH(2, 77, 1) = 38.6
        ueberH(2, 77, 2) = 32.2
        ueberH(2, 77, 3) = 29.7
        ueberH(2, 77, 4) = 22.3

        ueberH(2, 78, 1) = 38.7
        ueberH(2, 78, 2) = 32.3
        ueberH(2, 78, 3) = 29.8
        ueberH(2, 78, 4) = 22.4

        ueberH(2, 79, 1) = 38.8
        ueberH(2, 79, 2) = 32.4
        ueberH(2, 79, 3) = 29.9
        ueberH(2, 79, 4) = 22.4

        ueberH(2, 80, 1) = 38.9
        ueberH(2, 80, 2) = 32.5
        ueberH(2, 80, 3) = 30.0
        ueberH(2, 80, 4) = 22.5

        ueberH(2, 81, 1) = 39.1
        ueberH(2, 81, 2) = 32.6
        ueberH(2, 81, 3) = 30.1
        ueberH(2, 81, 4) = 22.6

        ueberH(2, 82, 1) = 39.2
        ueberH(2, 82, 2) = 32.7
        ueberH(2, 82, 3) = 30.2
        ueberH(2, 82, 4) = 22.6

        ueberH(2, 83, 1) = 39.3
        ueberH(2, 83, 2) = 32.8
        ueberH(2, 83, 3) = 30.3
        ueberH(2, 83, 4) = 22.7

        ueberH(2, 84, 1) = 39.4
        ueberH(2, 84, 2) = 32.9
        ueberH(2, 84, 3) = 30.4
        ueberH(2, 84, 4) = 22.8

        ueberH(2, 85, 1) = 39.5
        ueberH(2, 85, 2) = 33.0
        ueberH(2, 85, 3) = 30.4
        ueberH(2, 85, 4) = 22.8

        ueberH(2, 86, 1) = 39.6
        ueberH(2, 86, 2) = 33.1
        ueberH(2, 86, 3) = 30.5
        ueberH(2, 86, 4) = 22.9

        ueberH(2, 87, 1) = 39.7
        ueberH(2, 87, 2) = 33.2
        ueberH(2, 87, 3) = 30.6
        ueberH(2, 87, 4) = 23.0

        ueberH(2, 88, 1) = 39.8
        ueberH(2, 88, 2) = 33.2
        ueberH(2, 88, 3) = 30.7
        ueberH(2, 88, 4) = 23.0

        ueberH(2, 89, 1) = 39.9
        ueberH(2, 89, 2) = 33.3
        ueberH(2, 89, 3) = 30.8
        ueberH(2, 89, 4) = 23.1

        ueberH(2, 90, 1) = 40.0
        ueberH(2, 90, 2) = 33.4
        ueberH(2, 90, 3) = 30.8
        ueberH(2, 90, 4) = 23.1

        ' Group 3 boundaries. At (3, 50) they are 29.5, 24.6 and 22.7: a 31 m stand exceeds all
        ' three and returns stage 1, while a 24.6 m stand sits exactly on the column-2 boundary
        ' and returns stage 3.
        ueberH(3, 11, 1) = 13.7
        ueberH(3, 11, 2) = 11.4
        ueberH(3, 11, 3) = 10.5
        ueberH(3, 11, 4) = 7.9

        ueberH(3, 12, 1) = 14.5
        ueberH(3, 12, 2) = 12.1
        ueberH(3, 12, 3) = 11.1
        ueberH(3, 12, 4) = 8.4

        ueberH(3, 13, 1) = 15.2
        ueberH(3, 13, 2) = 12.7
        ueberH(3, 13, 3) = 11.7
        ueberH(3, 13, 4) = 8.8

        ueberH(3, 14, 1) = 15.9
        ueberH(3, 14, 2) = 13.3
        ueberH(3, 14, 3) = 12.3
        ueberH(3, 14, 4) = 9.2

        ueberH(3, 15, 1) = 16.6
        ueberH(3, 15, 2) = 13.9
        ueberH(3, 15, 3) = 12.8
        ueberH(3, 15, 4) = 9.6

        ueberH(3, 16, 1) = 17.3
        ueberH(3, 16, 2) = 14.4
        ueberH(3, 16, 3) = 13.3
        ueberH(3, 16, 4) = 10.0

        ueberH(3, 17, 1) = 17.9
        ueberH(3, 17, 2) = 14.9
        ueberH(3, 17, 3) = 13.8
        ueberH(3, 17, 4) = 10.3

        ueberH(3, 18, 1) = 18.5
        ueberH(3, 18, 2) = 15.4
        ueberH(3, 18, 3) = 14.2
        ueberH(3, 18, 4) = 10.7

        ueberH(3, 19, 1) = 19.0
        ueberH(3, 19, 2) = 15.9
        ueberH(3, 19, 3) = 14.7
        ueberH(3, 19, 4) = 11.0

        ueberH(3, 20, 1) = 19.6
        ueberH(3, 20, 2) = 16.3
        ueberH(3, 20, 3) = 15.1
        ueberH(3, 20, 4) = 11.3

        ueberH(3, 21, 1) = 20.1
        ueberH(3, 21, 2) = 16.8
        ueberH(3, 21, 3) = 15.5
        ueberH(3, 21, 4) = 11.6

        ueberH(3, 22, 1) = 20.6
        ueberH(3, 22, 2) = 17.2
        ueberH(3, 22, 3) = 15.8
        ueberH(3, 22, 4) = 11.9

        ueberH(3, 23, 1) = 21.0
        ueberH(3, 23, 2) = 17.6
        ueberH(3, 23, 3) = 16.2
        ueberH(3, 23, 4) = 12.1

        ueberH(3, 24, 1) = 21.5
        ueberH(3, 24, 2) = 17.9
        ueberH(3, 24, 3) = 16.6
        ueberH(3, 24, 4) = 12.4

        ueberH(3, 25, 1) = 21.9
        ueberH(3, 25, 2) = 18.3
        ueberH(3, 25, 3) = 16.9
        ueberH(3, 25, 4) = 12.7

        ueberH(3, 26, 1) = 22.3
        ueberH(3, 26, 2) = 18.6
        ueberH(3, 26, 3) = 17.2
        ueberH(3, 26, 4) = 12.9

        ueberH(3, 27, 1) = 22.7
        ueberH(3, 27, 2) = 19.0
        ueberH(3, 27, 3) = 17.5
        ueberH(3, 27, 4) = 13.1

        ueberH(3, 28, 1) = 23.1
        ueberH(3, 28, 2) = 19.3
        ueberH(3, 28, 3) = 17.8
        ueberH(3, 28, 4) = 13.4

        ueberH(3, 29, 1) = 23.5
        ueberH(3, 29, 2) = 19.6
        ueberH(3, 29, 3) = 18.1
        ueberH(3, 29, 4) = 13.6

        ueberH(3, 30, 1) = 23.9
        ueberH(3, 30, 2) = 19.9
        ueberH(3, 30, 3) = 18.4
        ueberH(3, 30, 4) = 13.8

        ueberH(3, 31, 1) = 24.2
        ueberH(3, 31, 2) = 20.2
        ueberH(3, 31, 3) = 18.7
        ueberH(3, 31, 4) = 14.0

        ueberH(3, 32, 1) = 24.6
        ueberH(3, 32, 2) = 20.5
        ueberH(3, 32, 3) = 18.9
        ueberH(3, 32, 4) = 14.2

        ueberH(3, 33, 1) = 24.9
        ueberH(3, 33, 2) = 20.8
        ueberH(3, 33, 3) = 19.2
        ueberH(3, 33, 4) = 14.4

        ueberH(3, 34, 1) = 25.2
        ueberH(3, 34, 2) = 21.1
        ueberH(3, 34, 3) = 19.5
        ueberH(3, 34, 4) = 14.6

        ueberH(3, 35, 1) = 25.6
        ueberH(3, 35, 2) = 21.3
        ueberH(3, 35, 3) = 19.7
        ueberH(3, 35, 4) = 14.8

        ueberH(3, 36, 1) = 25.9
        ueberH(3, 36, 2) = 21.6
        ueberH(3, 36, 3) = 19.9
        ueberH(3, 36, 4) = 15.0

        ueberH(3, 37, 1) = 26.2
        ueberH(3, 37, 2) = 21.9
        ueberH(3, 37, 3) = 20.2
        ueberH(3, 37, 4) = 15.1

        ueberH(3, 38, 1) = 26.5
        ueberH(3, 38, 2) = 22.1
        ueberH(3, 38, 3) = 20.4
        ueberH(3, 38, 4) = 15.3

        ueberH(3, 39, 1) = 26.8
        ueberH(3, 39, 2) = 22.3
        ueberH(3, 39, 3) = 20.6
        ueberH(3, 39, 4) = 15.5

        ueberH(3, 40, 1) = 27.0
        ueberH(3, 40, 2) = 22.6
        ueberH(3, 40, 3) = 20.8
        ueberH(3, 40, 4) = 15.6

        ueberH(3, 41, 1) = 27.3
        ueberH(3, 41, 2) = 22.8
        ueberH(3, 41, 3) = 21.0
        ueberH(3, 41, 4) = 15.8

        ueberH(3, 42, 1) = 27.6
        ueberH(3, 42, 2) = 23.0
        ueberH(3, 42, 3) = 21.2
        ueberH(3, 42, 4) = 15.9

        ueberH(3, 43, 1) = 27.8
        ueberH(3, 43, 2) = 23.2
        ueberH(3, 43, 3) = 21.4
        ueberH(3, 43, 4) = 16.1

        ueberH(3, 44, 1) = 28.1
        ueberH(3, 44, 2) = 23.4
        ueberH(3, 44, 3) = 21.6
        ueberH(3, 44, 4) = 16.2

        ueberH(3, 45, 1) = 28.3
        ueberH(3, 45, 2) = 23.6
        ueberH(3, 45, 3) = 21.8
        ueberH(3, 45, 4) = 16.4

        ueberH(3, 46, 1) = 28.6
        ueberH(3, 46, 2) = 23.9
        ueberH(3, 46, 3) = 22.0
        ueberH(3, 46, 4) = 16.5

        ueberH(3, 47, 1) = 28.8
        ueberH(3, 47, 2) = 24.0
        ueberH(3, 47, 3) = 22.2
        ueberH(3, 47, 4) = 16.6

        ueberH(3, 48, 1) = 29.0
        ueberH(3, 48, 2) = 24.2
        ueberH(3, 48, 3) = 22.4
        ueberH(3, 48, 4) = 16.8

        ueberH(3, 49, 1) = 29.3
        ueberH(3, 49, 2) = 24.4
        ueberH(3, 49, 3) = 22.6
        ueberH(3, 49, 4) = 16.9

        ueberH(3, 50, 1) = 29.5
        ueberH(3, 50, 2) = 24.6
        ueberH(3, 50, 3) = 22.7
        ueberH(3, 50, 4) = 17.0

        ueberH(3, 51, 1) = 29.7
        ueberH(3, 51, 2) = 24.8
        ueberH(3, 51, 3) = 22.9
        ueberH(3, 51, 4) = 17.2

        ueberH(3, 52, 1) = 29.9
        ueberH(3, 52, 2) = 25.0
        ueberH(3, 52, 3) = 23.1
        ueberH(3, 52, 4) = 17.3

        ueberH(3, 53, 1) = 30.1
        ueberH(3, 53, 2) = 25.1
        ueberH(3, 53, 3) = 23.2
        ueberH(3, 53, 4) = 17.4

        ueberH(3, 54, 1) = 30.3
        ueberH(3, 54, 2) = 25.3
        ueberH(3, 54, 3) = 23.4
        ueberH(3, 54, 4) = 17.5

        ueberH(3, 55, 1) = 30.5
        ueberH(3, 55, 2) = 25.5
        ueberH(3, 55, 3) = 23.5
        ueberH(3, 55, 4) = 17.6

        ueberH(3, 56, 1) = 30.7
        ueberH(3, 56, 2) = 25.7
        ueberH(3, 56, 3) = 23.7
        ueberH(3, 56, 4) = 17.8

        ueberH(3, 57, 1) = 30.9
        ueberH(3, 57, 2) = 25.8
        ueberH(3, 57, 3) = 23.8
        ueberH(3, 57, 4) = 17.9

        ueberH(3, 58, 1) = 31.1
        ueberH(3, 58, 2) = 26.0
        ueberH(3, 58, 3) = 24.0
        ueberH(3, 58, 4) = 18.0

        ueberH(3, 59, 1) = 31.1
        ueberH(3, 59, 2) = 26.1
        ueberH(3, 59, 3) = 24.1
        ueberH(3, 59, 4) = 18.1

        ' Row (3, 60): the boundaries 31.5, 26.3 and 24.3 separate the stage heights 33.23, 28.9,
        ' 25.3 and 22.27 of mHstufe(3, 60), so each tabulated height is classed back into its own
        ' stage.
        ueberH(3, 60, 1) = 31.5
        ueberH(3, 60, 2) = 26.3
        ueberH(3, 60, 3) = 24.3
        ueberH(3, 60, 4) = 18.2

        ueberH(3, 61, 1) = 31.7
        ueberH(3, 61, 2) = 26.4
        ueberH(3, 61, 3) = 24.4
        ueberH(3, 61, 4) = 18.3

        ueberH(3, 62, 1) = 31.8
        ueberH(3, 62, 2) = 26.6
        ueberH(3, 62, 3) = 24.5
        ueberH(3, 62, 4) = 18.4

        ueberH(3, 63, 1) = 32.0
        ueberH(3, 63, 2) = 26.7
        ueberH(3, 63, 3) = 24.7
        ueberH(3, 63, 4) = 18.5

        ueberH(3, 64, 1) = 32.2
        ueberH(3, 64, 2) = 26.9
        ueberH(3, 64, 3) = 24.8
        ueberH(3, 64, 4) = 18.6

        ueberH(3, 65, 1) = 32.4
        ueberH(3, 65, 2) = 27.0
        ueberH(3, 65, 3) = 24.9
        ueberH(3, 65, 4) = 18.7

        ueberH(3, 66, 1) = 32.5
        ueberH(3, 66, 2) = 27.2
        ueberH(3, 66, 3) = 25.1
        ueberH(3, 66, 4) = 18.8

        ueberH(3, 67, 1) = 32.7
        ueberH(3, 67, 2) = 27.3
        ueberH(3, 67, 3) = 25.2
        ueberH(3, 67, 4) = 18.9

        ueberH(3, 68, 1) = 32.8
        ueberH(3, 68, 2) = 27.4
        ueberH(3, 68, 3) = 25.3
        ueberH(3, 68, 4) = 19.0

        ueberH(3, 69, 1) = 33.0
        ueberH(3, 69, 2) = 27.6
        ueberH(3, 69, 3) = 25.4
        ueberH(3, 69, 4) = 19.1

        ueberH(3, 70, 1) = 33.2
        ueberH(3, 70, 2) = 27.7
        ueberH(3, 70, 3) = 25.6
        ueberH(3, 70, 4) = 19.2

        ueberH(3, 71, 1) = 33.3
        ueberH(3, 71, 2) = 27.8
        ueberH(3, 71, 3) = 25.7
        ueberH(3, 71, 4) = 19.3

        ueberH(3, 72, 1) = 33.5
        ueberH(3, 72, 2) = 27.9
        ueberH(3, 72, 3) = 25.8
        ueberH(3, 72, 4) = 19.3

        ueberH(3, 73, 1) = 33.6
        ueberH(3, 73, 2) = 28.1
        ueberH(3, 73, 3) = 25.9
        ueberH(3, 73, 4) = 19.4

        ueberH(3, 74, 1) = 33.8
        ueberH(3, 74, 2) = 28.2
        ueberH(3, 74, 3) = 26.0
        ueberH(3, 74, 4) = 19.5

        ueberH(3, 75, 1) = 33.9
        ueberH(3, 75, 2) = 28.3
        ueberH(3, 75, 3) = 26.1
        ueberH(3, 75, 4) = 19.6

        ueberH(3, 76, 1) = 34.1
        ueberH(3, 76, 2) = 28.4
        ueberH(3, 76, 3) = 26.2
        ueberH(3, 76, 4) = 19.7

        ueberH(3, 77, 1) = 34.2
        ueberH(3, 77, 2) = 28.5
        ueberH(3, 77, 3) = 26.3
        ueberH(3, 77, 4) = 19.8

        ueberH(3, 78, 1) = 34.3
        ueberH(3, 78, 2) = 28.7
        ueberH(3, 78, 3) = 26.5
        ueberH(3, 78, 4) = 19.8

        ueberH(3, 79, 1) = 34.5
        ueberH(3, 79, 2) = 28.8
        ueberH(3, 79, 3) = 26.6
        ueberH(3, 79, 4) = 19.9

        ueberH(3, 80, 1) = 34.6
        ueberH(3, 80, 2) = 28.9
        ueberH(3, 80, 3) = 26.7
        ueberH(3, 80, 4) = 20.0

        ueberH(3, 81, 1) = 34.7
        ueberH(3, 81, 2) = 29.0
        ueberH(3, 81, 3) = 26.8
        ueberH(3, 81, 4) = 20.1

        ueberH(3, 82, 1) = 34.9
        ueberH(3, 82, 2) = 29.1
        ueberH(3, 82, 3) = 26.9
        ueberH(3, 82, 4) = 20.2

        ueberH(3, 83, 1) = 35.0
        ueberH(3, 83, 2) = 29.2
        ueberH(3, 83, 3) = 27.0
        ueberH(3, 83, 4) = 20.2

        ueberH(3, 84, 1) = 35.1
        ueberH(3, 84, 2) = 29.3
        ueberH(3, 84, 3) = 27.1
        ueberH(3, 84, 4) = 20.3

        ueberH(3, 85, 1) = 35.3
        ueberH(3, 85, 2) = 29.4
        ueberH(3, 85, 3) = 27.2
        ueberH(3, 85, 4) = 20.4

        ueberH(3, 86, 1) = 35.4
        ueberH(3, 86, 2) = 29.5
        ueberH(3, 86, 3) = 27.3
        ueberH(3, 86, 4) = 20.4

        ueberH(3, 87, 1) = 35.5
        ueberH(3, 87, 2) = 29.6
        ueberH(3, 87, 3) = 27.4
        ueberH(3, 87, 4) = 20.5

        ueberH(3, 88, 1) = 35.6
        ueberH(3, 88, 2) = 29.7
        ueberH(3, 88, 3) = 27.5
        ueberH(3, 88, 4) = 20.6

        ueberH(3, 89, 1) = 35.7
        ueberH(3, 89, 2) = 29.8
        ueberH(3, 89, 3) = 27.5
        ueberH(3, 89, 4) = 20.7

        ueberH(3, 90, 1) = 35.9
        ueberH(3, 90, 2) = 29.9
        ueberH(3, 90, 3) = 27.6
        ueberH(3, 90, 4) = 20.7

        ' Group 4 boundaries. At (4, 30) they are 27.4, 22.9 and 21.2, so a 25 m stand fails the
        ' column-3 and column-2 tests, stays within 27.4 and returns stage 2.
        ueberH(4, 11, 1) = 16.1
        ueberH(4, 11, 2) = 13.5
        ueberH(4, 11, 3) = 12.4
        ueberH(4, 11, 4) = 9.3

        ueberH(4, 12, 1) = 17.1
        ueberH(4, 12, 2) = 14.3
        ueberH(4, 12, 3) = 13.2
        ueberH(4, 12, 4) = 9.9

        ueberH(4, 13, 1) = 18.0
        ueberH(4, 13, 2) = 15.1
        ueberH(4, 13, 3) = 13.9
        ueberH(4, 13, 4) = 10.4

        ueberH(4, 14, 1) = 18.9
        ueberH(4, 14, 2) = 15.8
        ueberH(4, 14, 3) = 14.6
        ueberH(4, 14, 4) = 10.9

        ueberH(4, 15, 1) = 19.7
        ueberH(4, 15, 2) = 16.4
        ueberH(4, 15, 3) = 15.2
        ueberH(4, 15, 4) = 11.4

        ueberH(4, 16, 1) = 20.4
        ueberH(4, 16, 2) = 17.0
        ueberH(4, 16, 3) = 15.7
        ueberH(4, 16, 4) = 11.8

        ueberH(4, 17, 1) = 21.1
        ueberH(4, 17, 2) = 17.6
        ueberH(4, 17, 3) = 16.3
        ueberH(4, 17, 4) = 12.2

        ueberH(4, 18, 1) = 21.8
        ueberH(4, 18, 2) = 18.2
        ueberH(4, 18, 3) = 16.8
        ueberH(4, 18, 4) = 12.6

        ueberH(4, 19, 1) = 22.4
        ueberH(4, 19, 2) = 18.7
        ueberH(4, 19, 3) = 17.2
        ueberH(4, 19, 4) = 12.9

        ueberH(4, 20, 1) = 23.0
        ueberH(4, 20, 2) = 19.2
        ueberH(4, 20, 3) = 17.7
        ueberH(4, 20, 4) = 13.3

        ueberH(4, 21, 1) = 23.5
        ueberH(4, 21, 2) = 19.6
        ueberH(4, 21, 3) = 18.1
        ueberH(4, 21, 4) = 13.6

        ueberH(4, 22, 1) = 24.0
        ueberH(4, 22, 2) = 20.1
        ueberH(4, 22, 3) = 18.5
        ueberH(4, 22, 4) = 13.9

        ueberH(4, 23, 1) = 24.5
        ueberH(4, 23, 2) = 20.5
        ueberH(4, 23, 3) = 18.9
        ueberH(4, 23, 4) = 14.2

        ueberH(4, 24, 1) = 25.0
        ueberH(4, 24, 2) = 20.9
        ueberH(4, 24, 3) = 19.3
        ueberH(4, 24, 4) = 14.5

        ueberH(4, 25, 1) = 25.5
        ueberH(4, 25, 2) = 21.3
        ueberH(4, 25, 3) = 19.6
        ueberH(4, 25, 4) = 14.7

        ueberH(4, 26, 1) = 25.9
        ueberH(4, 26, 2) = 21.6
        ueberH(4, 26, 3) = 20.0
        ueberH(4, 26, 4) = 15.0

        ueberH(4, 27, 1) = 26.3
        ueberH(4, 27, 2) = 22.0
        ueberH(4, 27, 3) = 20.3
        ueberH(4, 27, 4) = 15.2

        ueberH(4, 28, 1) = 26.7
        ueberH(4, 28, 2) = 22.3
        ueberH(4, 28, 3) = 20.6
        ueberH(4, 28, 4) = 15.4

        ueberH(4, 29, 1) = 27.1
        ueberH(4, 29, 2) = 22.6
        ueberH(4, 29, 3) = 20.9
        ueberH(4, 29, 4) = 15.7

        ueberH(4, 30, 1) = 27.4
        ueberH(4, 30, 2) = 22.9
        ueberH(4, 30, 3) = 21.2
        ueberH(4, 30, 4) = 15.9

        ueberH(4, 31, 1) = 27.8
        ueberH(4, 31, 2) = 23.2
        ueberH(4, 31, 3) = 21.4
        ueberH(4, 31, 4) = 16.1

        ueberH(4, 32, 1) = 28.1
        ueberH(4, 32, 2) = 23.5
        ueberH(4, 32, 3) = 21.7
        ueberH(4, 32, 4) = 16.3

        ueberH(4, 33, 1) = 28.5
        ueberH(4, 33, 2) = 23.8
        ueberH(4, 33, 3) = 21.9
        ueberH(4, 33, 4) = 16.4

        ueberH(4, 34, 1) = 28.8
        ueberH(4, 34, 2) = 24.0
        ueberH(4, 34, 3) = 22.2
        ueberH(4, 34, 4) = 16.6

        ueberH(4, 35, 1) = 29.1
        ueberH(4, 35, 2) = 24.3
        ueberH(4, 35, 3) = 22.4
        ueberH(4, 35, 4) = 16.8

        ueberH(4, 36, 1) = 29.4
        ueberH(4, 36, 2) = 24.5
        ueberH(4, 36, 3) = 22.6
        ueberH(4, 36, 4) = 17.0

        ueberH(4, 37, 1) = 29.6
        ueberH(4, 37, 2) = 24.8
        ueberH(4, 37, 3) = 22.8
        ueberH(4, 37, 4) = 17.1

        ueberH(4, 38, 1) = 29.9
        ueberH(4, 38, 2) = 25.0
        ueberH(4, 38, 3) = 23.1
        ueberH(4, 38, 4) = 17.3

        ueberH(4, 39, 1) = 30.2
        ueberH(4, 39, 2) = 25.2
        ueberH(4, 39, 3) = 23.3
        ueberH(4, 39, 4) = 17.4

        ueberH(4, 40, 1) = 30.4
        ueberH(4, 40, 2) = 25.4
        ueberH(4, 40, 3) = 23.5
        ueberH(4, 40, 4) = 17.6

        ueberH(4, 41, 1) = 30.7
        ueberH(4, 41, 2) = 25.6
        ueberH(4, 41, 3) = 23.7
        ueberH(4, 41, 4) = 17.7

        ueberH(4, 42, 1) = 30.9
        ueberH(4, 42, 2) = 25.8
        ueberH(4, 42, 3) = 23.8
        ueberH(4, 42, 4) = 17.9

        ueberH(4, 43, 1) = 31.2
        ueberH(4, 43, 2) = 26.0
        ueberH(4, 43, 3) = 24.0
        ueberH(4, 43, 4) = 18.0

        ueberH(4, 44, 1) = 31.4
        ueberH(4, 44, 2) = 26.2
        ueberH(4, 44, 3) = 24.2
        ueberH(4, 44, 4) = 18.1

        ueberH(4, 45, 1) = 31.6
        ueberH(4, 45, 2) = 26.4
        ueberH(4, 45, 3) = 24.4
        ueberH(4, 45, 4) = 18.3

        ueberH(4, 46, 1) = 31.8
        ueberH(4, 46, 2) = 26.6
        ueberH(4, 46, 3) = 24.5
        ueberH(4, 46, 4) = 18.4

        ueberH(4, 47, 1) = 32.0
        ueberH(4, 47, 2) = 26.7
        ueberH(4, 47, 3) = 24.7
        ueberH(4, 47, 4) = 18.5

        ueberH(4, 48, 1) = 32.2
        ueberH(4, 48, 2) = 26.9
        ueberH(4, 48, 3) = 24.8
        ueberH(4, 48, 4) = 18.6

        ueberH(4, 49, 1) = 32.4
        ueberH(4, 49, 2) = 27.1
        ueberH(4, 49, 3) = 25.0
        ueberH(4, 49, 4) = 18.7

        ueberH(4, 50, 1) = 32.6
        ueberH(4, 50, 2) = 27.2
        ueberH(4, 50, 3) = 25.1
        ueberH(4, 50, 4) = 18.9

        ueberH(4, 51, 1) = 32.8
        ueberH(4, 51, 2) = 27.4
        ueberH(4, 51, 3) = 25.3
        ueberH(4, 51, 4) = 19.0

        ueberH(4, 52, 1) = 33.0
        ueberH(4, 52, 2) = 27.5
        ueberH(4, 52, 3) = 25.4
        ueberH(4, 52, 4) = 19.1

        ueberH(4, 53, 1) = 33.2
        ueberH(4, 53, 2) = 27.7
        ueberH(4, 53, 3) = 25.6
        ueberH(4, 53, 4) = 19.2

        ueberH(4, 54, 1) = 33.3
        ueberH(4, 54, 2) = 27.8
        ueberH(4, 54, 3) = 25.7
        ueberH(4, 54, 4) = 19.3

        ueberH(4, 55, 1) = 33.5
        ueberH(4, 55, 2) = 28.0
        ueberH(4, 55, 3) = 25.8
        ueberH(4, 55, 4) = 19.4

        ueberH(4, 56, 1) = 33.7
        ueberH(4, 56, 2) = 28.1
        ueberH(4, 56, 3) = 25.9
        ueberH(4, 56, 4) = 19.5

        ueberH(4, 57, 1) = 33.8
        ueberH(4, 57, 2) = 28.2
        ueberH(4, 57, 3) = 26.1
        ueberH(4, 57, 4) = 19.6

        ueberH(4, 58, 1) = 34.0
        ueberH(4, 58, 2) = 28.4
        ueberH(4, 58, 3) = 26.2
        ueberH(4, 58, 4) = 19.6

        ueberH(4, 59, 1) = 34.1
        ueberH(4, 59, 2) = 28.5
        ueberH(4, 59, 3) = 26.3
        ueberH(4, 59, 4) = 19.7

        ' Row (4, 60): the boundaries 34.3, 28.6 and 26.4 separate the stage heights 36.2, 31.45,
        ' 27.5 and 24.2 of mHstufe(4, 60), so the 27.5 m of stage 3 exceeds 26.4, stays within
        ' 28.6 and returns stage 3.
        ueberH(4, 60, 1) = 34.3
        ueberH(4, 60, 2) = 28.6
        ueberH(4, 60, 3) = 26.4
        ueberH(4, 60, 4) = 19.8

        ueberH(4, 61, 1) = 34.4
        ueberH(4, 61, 2) = 28.8
        ueberH(4, 61, 3) = 26.5
        ueberH(4, 61, 4) = 19.9

        ueberH(4, 62, 1) = 34.6
        ueberH(4, 62, 2) = 28.9
        ueberH(4, 62, 3) = 26.7
        ueberH(4, 62, 4) = 20.0

        ueberH(4, 63, 1) = 34.7
        ueberH(4, 63, 2) = 29.0
        ueberH(4, 63, 3) = 26.8
        ueberH(4, 63, 4) = 20.1

        ueberH(4, 64, 1) = 34.9
        ueberH(4, 64, 2) = 29.1
        ueberH(4, 64, 3) = 26.8
        ueberH(4, 64, 4) = 20.2

        ueberH(4, 65, 1) = 35.0
        ueberH(4, 65, 2) = 29.2
        ueberH(4, 65, 3) = 27.0
        ueberH(4, 65, 4) = 20.2

        ueberH(4, 66, 1) = 35.1
        ueberH(4, 66, 2) = 29.3
        ueberH(4, 66, 3) = 27.1
        ueberH(4, 66, 4) = 20.3

        ueberH(4, 67, 1) = 35.3
        ueberH(4, 67, 2) = 29.4
        ueberH(4, 67, 3) = 27.2
        ueberH(4, 67, 4) = 20.4

        ueberH(4, 68, 1) = 35.4
        ueberH(4, 68, 2) = 29.5
        ueberH(4, 68, 3) = 27.3
        ueberH(4, 68, 4) = 20.5

        ueberH(4, 69, 1) = 35.5
        ueberH(4, 69, 2) = 29.7
        ueberH(4, 69, 3) = 27.4
        ueberH(4, 69, 4) = 20.5

        ueberH(4, 70, 1) = 35.6
        ueberH(4, 70, 2) = 29.8
        ueberH(4, 70, 3) = 27.5
        ueberH(4, 70, 4) = 20.6

        ueberH(4, 71, 1) = 35.8
        ueberH(4, 71, 2) = 29.9
        ueberH(4, 71, 3) = 27.6
        ueberH(4, 71, 4) = 20.7

        ueberH(4, 72, 1) = 35.9
        ueberH(4, 72, 2) = 30.0
        ueberH(4, 72, 3) = 27.6
        ueberH(4, 72, 4) = 20.7

        ueberH(4, 73, 1) = 36.0
        ueberH(4, 73, 2) = 30.1
        ueberH(4, 73, 3) = 27.7
        ueberH(4, 73, 4) = 20.8

        ueberH(4, 74, 1) = 36.1
        ueberH(4, 74, 2) = 30.1
        ueberH(4, 74, 3) = 27.8
        ueberH(4, 74, 4) = 20.9

        ueberH(4, 75, 1) = 36.2
        ueberH(4, 75, 2) = 30.2
        ueberH(4, 75, 3) = 27.9
        ueberH(4, 75, 4) = 20.9

        ueberH(4, 76, 1) = 36.3
        ueberH(4, 76, 2) = 30.3
        ueberH(4, 76, 3) = 28.0
        ueberH(4, 76, 4) = 21.0

        ueberH(4, 77, 1) = 36.4
        ueberH(4, 77, 2) = 30.4
        ueberH(4, 77, 3) = 28.1
        ueberH(4, 77, 4) = 21.1

        ueberH(4, 78, 1) = 36.5
        ueberH(4, 78, 2) = 30.5
        ueberH(4, 78, 3) = 28.2
        ueberH(4, 78, 4) = 21.1

        ueberH(4, 79, 1) = 36.6
        ueberH(4, 79, 2) = 30.6
        ueberH(4, 79, 3) = 28.2
        ueberH(4, 79, 4) = 21.2

        ueberH(4, 80, 1) = 36.8
        ueberH(4, 80, 2) = 30.7
        ueberH(4, 80, 3) = 28.3
        ueberH(4, 80, 4) = 21.2

        ueberH(4, 81, 1) = 36.9
        ueberH(4, 81, 2) = 30.8
        ueberH(4, 81, 3) = 28.4
        ueberH(4, 81, 4) = 21.3

        ueberH(4, 82, 1) = 36.9
        ueberH(4, 82, 2) = 30.8
        ueberH(4, 82, 3) = 28.5
        ueberH(4, 82, 4) = 21.4

        ueberH(4, 83, 1) = 37.0
        ueberH(4, 83, 2) = 30.9
        ueberH(4, 83, 3) = 28.6
        ueberH(4, 83, 4) = 21.4

        ueberH(4, 84, 1) = 37.1
        ueberH(4, 84, 2) = 31.0
        ueberH(4, 84, 3) = 28.6
        ueberH(4, 84, 4) = 21.5

        ueberH(4, 85, 1) = 37.2
        ueberH(4, 85, 2) = 31.1
        ueberH(4, 85, 3) = 28.7
        ueberH(4, 85, 4) = 21.5

        ueberH(4, 86, 1) = 37.3
        ueberH(4, 86, 2) = 31.2
        ueberH(4, 86, 3) = 28.8
        ueberH(4, 86, 4) = 21.6

        ueberH(4, 87, 1) = 37.4
        ueberH(4, 87, 2) = 31.2
        ueberH(4, 87, 3) = 28.8
        ueberH(4, 87, 4) = 21.6

        ueberH(4, 88, 1) = 37.5
        ueberH(4, 88, 2) = 31.3
        ueberH(4, 88, 3) = 28.9
        ueberH(4, 88, 4) = 21.7

        ueberH(4, 89, 1) = 37.6
        ueberH(4, 89, 2) = 31.4
        ueberH(4, 89, 3) = 29.0
        ueberH(4, 89, 4) = 21.7

        ueberH(4, 90, 1) = 37.7
        ueberH(4, 90, 2) = 31.5
        ueberH(4, 90, 3) = 29.0
        ueberH(4, 90, 4) = 21.8

        ' Group 5 boundaries. At (5, 40) the column-3 boundary is 19.9, so a 16 m stand returns
        ' stage 4 on the very first test without reading the other two columns.
        ueberH(5, 11, 1) = 13.5
        ueberH(5, 11, 2) = 11.3
        ueberH(5, 11, 3) = 10.4
        ueberH(5, 11, 4) = 7.8

        ueberH(5, 12, 1) = 14.5
        ueberH(5, 12, 2) = 12.1
        ueberH(5, 12, 3) = 11.2
        ueberH(5, 12, 4) = 8.4

        ueberH(5, 13, 1) = 15.4
        ueberH(5, 13, 2) = 12.8
        ueberH(5, 13, 3) = 11.9
        ueberH(5, 13, 4) = 8.9

        ueberH(5, 14, 1) = 16.2
        ueberH(5, 14, 2) = 13.5
        ueberH(5, 14, 3) = 12.5
        ueberH(5, 14, 4) = 9.4

        ueberH(5, 15, 1) = 16.9
        ueberH(5, 15, 2) = 14.1
        ueberH(5, 15, 3) = 13.1
        ueberH(5, 15, 4) = 9.8

        ueberH(5, 16, 1) = 17.6
        ueberH(5, 16, 2) = 14.7
        ueberH(5, 16, 3) = 13.6
        ueberH(5, 16, 4) = 10.2

        ueberH(5, 17, 1) = 18.3
        ueberH(5, 17, 2) = 15.2
        ueberH(5, 17, 3) = 14.1
        ueberH(5, 17, 4) = 10.6

        ueberH(5, 18, 1) = 18.9
        ueberH(5, 18, 2) = 15.7
        ueberH(5, 18, 3) = 14.5
        ueberH(5, 18, 4) = 10.9

        ueberH(5, 19, 1) = 19.4
        ueberH(5, 19, 2) = 16.2
        ueberH(5, 19, 3) = 15.0
        ueberH(5, 19, 4) = 11.2

        ueberH(5, 20, 1) = 19.9
        ueberH(5, 20, 2) = 16.6
        ueberH(5, 20, 3) = 15.3
        ueberH(5, 20, 4) = 11.5

        ueberH(5, 21, 1) = 20.4
        ueberH(5, 21, 2) = 17.0
        ueberH(5, 21, 3) = 15.7
        ueberH(5, 21, 4) = 11.8

        ueberH(5, 22, 1) = 20.8
        ueberH(5, 22, 2) = 17.4
        ueberH(5, 22, 3) = 16.1
        ueberH(5, 22, 4) = 12.0

        ueberH(5, 23, 1) = 21.3
        ueberH(5, 23, 2) = 17.7
        ueberH(5, 23, 3) = 16.4
        ueberH(5, 23, 4) = 12.3

        ueberH(5, 24, 1) = 21.6
        ueberH(5, 24, 2) = 18.1
        ueberH(5, 24, 3) = 16.7
        ueberH(5, 24, 4) = 12.5

        ueberH(5, 25, 1) = 22.0
        ueberH(5, 25, 2) = 18.4
        ueberH(5, 25, 3) = 17.0
        ueberH(5, 25, 4) = 12.7

        ueberH(5, 26, 1) = 22.4
        ueberH(5, 26, 2) = 18.7
        ueberH(5, 26, 3) = 17.2
        ueberH(5, 26, 4) = 12.9

        ueberH(5, 27, 1) = 22.7
        ueberH(5, 27, 2) = 19.0
        ueberH(5, 27, 3) = 17.5
        ueberH(5, 27, 4) = 13.1

        ueberH(5, 28, 1) = 23.0
        ueberH(5, 28, 2) = 19.2
        ueberH(5, 28, 3) = 17.7
        ueberH(5, 28, 4) = 13.3

        ueberH(5, 29, 1) = 23.3
        ueberH(5, 29, 2) = 19.5
        ueberH(5, 29, 3) = 18.0
        ueberH(5, 29, 4) = 13.5

        ueberH(5, 30, 1) = 23.6
        ueberH(5, 30, 2) = 19.7
        ueberH(5, 30, 3) = 18.2
        ueberH(5, 30, 4) = 13.6

        ueberH(5, 31, 1) = 23.9
        ueberH(5, 31, 2) = 19.9
        ueberH(5, 31, 3) = 18.4
        ueberH(5, 31, 4) = 13.8

        ueberH(5, 32, 1) = 24.1
        ueberH(5, 32, 2) = 20.1
        ueberH(5, 32, 3) = 18.6
        ueberH(5, 32, 4) = 13.9

        ueberH(5, 33, 1) = 24.4
        ueberH(5, 33, 2) = 20.3
        ueberH(5, 33, 3) = 18.8
        ueberH(5, 33, 4) = 14.1

        ueberH(5, 34, 1) = 24.6
        ueberH(5, 34, 2) = 20.5
        ueberH(5, 34, 3) = 19.0
        ueberH(5, 34, 4) = 14.2

        ueberH(5, 35, 1) = 24.8
        ueberH(5, 35, 2) = 20.7
        ueberH(5, 35, 3) = 19.1
        ueberH(5, 35, 4) = 14.3

        ueberH(5, 36, 1) = 25.0
        ueberH(5, 36, 2) = 20.9
        ueberH(5, 36, 3) = 19.3
        ueberH(5, 36, 4) = 14.5

        ueberH(5, 37, 1) = 25.2
        ueberH(5, 37, 2) = 21.1
        ueberH(5, 37, 3) = 19.4
        ueberH(5, 37, 4) = 14.6

        ueberH(5, 38, 1) = 25.4
        ueberH(5, 38, 2) = 21.2
        ueberH(5, 38, 3) = 19.6
        ueberH(5, 38, 4) = 14.7

        ueberH(5, 39, 1) = 25.6
        ueberH(5, 39, 2) = 21.4
        ueberH(5, 39, 3) = 19.7
        ueberH(5, 39, 4) = 14.8

        ueberH(5, 40, 1) = 25.8
        ueberH(5, 40, 2) = 21.5
        ueberH(5, 40, 3) = 19.9
        ueberH(5, 40, 4) = 14.9

        ueberH(5, 41, 1) = 26.0
        ueberH(5, 41, 2) = 21.7
        ueberH(5, 41, 3) = 20.0
        ueberH(5, 41, 4) = 15.0

        ueberH(5, 42, 1) = 26.1
        ueberH(5, 42, 2) = 21.8
        ueberH(5, 42, 3) = 20.1
        ueberH(5, 42, 4) = 15.1

        ueberH(5, 43, 1) = 26.3
        ueberH(5, 43, 2) = 21.9
        ueberH(5, 43, 3) = 20.3
        ueberH(5, 43, 4) = 15.2

        ueberH(5, 44, 1) = 26.4
        ueberH(5, 44, 2) = 22.1
        ueberH(5, 44, 3) = 20.4
        ueberH(5, 44, 4) = 15.3

        ueberH(5, 45, 1) = 26.6
        ueberH(5, 45, 2) = 22.2
        ueberH(5, 45, 3) = 20.5
        ueberH(5, 45, 4) = 15.4

        ueberH(5, 46, 1) = 26.7
        ueberH(5, 46, 2) = 22.3
        ueberH(5, 46, 3) = 20.6
        ueberH(5, 46, 4) = 15.4

        ueberH(5, 47, 1) = 26.9
        ueberH(5, 47, 2) = 22.4
        ueberH(5, 47, 3) = 20.7
        ueberH(5, 47, 4) = 15.5

        ueberH(5, 48, 1) = 27.0
        ueberH(5, 48, 2) = 22.5
        ueberH(5, 48, 3) = 20.8
        ueberH(5, 48, 4) = 15.6

        ueberH(5, 49, 1) = 27.1
        ueberH(5, 49, 2) = 22.7
        ueberH(5, 49, 3) = 20.9
        ueberH(5, 49, 4) = 15.7

        ueberH(5, 50, 1) = 27.3
        ueberH(5, 50, 2) = 22.8
        ueberH(5, 50, 3) = 21.0
        ueberH(5, 50, 4) = 15.8

        ueberH(5, 51, 1) = 27.4
        ueberH(5, 51, 2) = 22.9
        ueberH(5, 51, 3) = 21.1
        ueberH(5, 51, 4) = 15.8

        ueberH(5, 52, 1) = 27.5
        ueberH(5, 52, 2) = 23.0
        ueberH(5, 52, 3) = 21.1
        ueberH(5, 52, 4) = 15.9

        ueberH(5, 53, 1) = 27.6
        ueberH(5, 53, 2) = 23.0
        ueberH(5, 53, 3) = 21.3
        ueberH(5, 53, 4) = 16.0

        ueberH(5, 54, 1) = 27.7
        ueberH(5, 54, 2) = 23.1
        ueberH(5, 54, 3) = 21.4
        ueberH(5, 54, 4) = 16.0

        ueberH(5, 55, 1) = 27.8
        ueberH(5, 55, 2) = 23.2
        ueberH(5, 55, 3) = 21.4
        ueberH(5, 55, 4) = 16.1

        ueberH(5, 56, 1) = 27.9
        ueberH(5, 56, 2) = 23.3
        ueberH(5, 56, 3) = 21.5
        ueberH(5, 56, 4) = 16.1

        ueberH(5, 57, 1) = 28.0
        ueberH(5, 57, 2) = 23.4
        ueberH(5, 57, 3) = 21.6
        ueberH(5, 57, 4) = 16.2

        ueberH(5, 58, 1) = 28.1
        ueberH(5, 58, 2) = 23.5
        ueberH(5, 58, 3) = 21.7
        ueberH(5, 58, 4) = 16.3

        ueberH(5, 59, 1) = 28.2
        ueberH(5, 59, 2) = 23.5
        ueberH(5, 59, 3) = 21.7
        ueberH(5, 59, 4) = 16.3

        ' Row (5, 60): the boundaries 28.3, 23.6 and 21.8 separate the stage heights 29.87, 25.95,
        ' 22.7 and 20.0 of mHstufe(5, 60), so each tabulated height is classed back into its own
        ' stage.
        ueberH(5, 60, 1) = 28.3
        ueberH(5, 60, 2) = 23.6
        ueberH(5, 60, 3) = 21.8
        ueberH(5, 60, 4) = 16.4

        ueberH(5, 61, 1) = 28.4
        ueberH(5, 61, 2) = 23.7
        ueberH(5, 61, 3) = 21.9
        ueberH(5, 61, 4) = 16.4

        ueberH(5, 62, 1) = 28.5
        ueberH(5, 62, 2) = 23.8
        ueberH(5, 62, 3) = 22.0
        ueberH(5, 62, 4) = 16.5

        ueberH(5, 63, 1) = 28.6
        ueberH(5, 63, 2) = 23.9
        ueberH(5, 63, 3) = 22.0
        ueberH(5, 63, 4) = 16.5

        ueberH(5, 64, 1) = 28.7
        ueberH(5, 64, 2) = 23.9
        ueberH(5, 64, 3) = 22.1
        ueberH(5, 64, 4) = 16.6

        ueberH(5, 65, 1) = 28.7
        ueberH(5, 65, 2) = 24.0
        ueberH(5, 65, 3) = 22.1
        ueberH(5, 65, 4) = 16.6

        ueberH(5, 66, 1) = 28.8
        ueberH(5, 66, 2) = 24.1
        ueberH(5, 66, 3) = 22.2
        ueberH(5, 66, 4) = 16.7

        ueberH(5, 67, 1) = 28.9
        ueberH(5, 67, 2) = 24.1
        ueberH(5, 67, 3) = 22.3
        ueberH(5, 67, 4) = 16.7

        ueberH(5, 68, 1) = 29.0
        ueberH(5, 68, 2) = 24.2
        ueberH(5, 68, 3) = 22.3
        ueberH(5, 68, 4) = 16.7

        ueberH(5, 69, 1) = 29.0
        ueberH(5, 69, 2) = 24.2
        ueberH(5, 69, 3) = 22.4
        ueberH(5, 69, 4) = 16.8

        ueberH(5, 70, 1) = 29.1
        ueberH(5, 70, 2) = 24.3
        ueberH(5, 70, 3) = 22.4
        ueberH(5, 70, 4) = 16.8

        ueberH(5, 71, 1) = 29.2
        ueberH(5, 71, 2) = 24.4
        ueberH(5, 71, 3) = 22.5
        ueberH(5, 71, 4) = 16.9

        ueberH(5, 72, 1) = 29.2
        ueberH(5, 72, 2) = 24.4
        ueberH(5, 72, 3) = 22.5
        ueberH(5, 72, 4) = 16.9

        ueberH(5, 73, 1) = 29.4
        ueberH(5, 73, 2) = 24.5
        ueberH(5, 73, 3) = 22.6
        ueberH(5, 73, 4) = 17.0

        ueberH(5, 74, 1) = 29.4
        ueberH(5, 74, 2) = 24.6
        ueberH(5, 74, 3) = 22.7
        ueberH(5, 74, 4) = 17.0

        ueberH(5, 75, 1) = 29.5
        ueberH(5, 75, 2) = 24.6
        ueberH(5, 75, 3) = 22.7
        ueberH(5, 75, 4) = 17.1

        ueberH(5, 76, 1) = 29.6
        ueberH(5, 76, 2) = 24.7
        ueberH(5, 76, 3) = 22.8
        ueberH(5, 76, 4) = 17.1

        ueberH(5, 77, 1) = 29.6
        ueberH(5, 77, 2) = 24.7
        ueberH(5, 77, 3) = 22.8
        ueberH(5, 77, 4) = 17.1

        ueberH(5, 78, 1) = 29.7
        ueberH(5, 78, 2) = 24.8
        ueberH(5, 78, 3) = 22.8
        ueberH(5, 78, 4) = 17.2

        ueberH(5, 79, 1) = 29.7
        ueberH(5, 79, 2) = 24.8
        ueberH(5, 79, 3) = 22.9
        ueberH(5, 79, 4) = 17.2

        ueberH(5, 80, 1) = 29.7
        ueberH(5, 80, 2) = 24.8
        ueberH(5, 80, 3) = 22.9
        ueberH(5, 80, 4) = 17.2

        ueberH(5, 81, 1) = 29.8
        ueberH(5, 81, 2) = 24.9
        ueberH(5, 81, 3) = 23.0
        ueberH(5, 81, 4) = 17.2

        ueberH(5, 82, 1) = 29.8
        ueberH(5, 82, 2) = 24.9
        ueberH(5, 82, 3) = 23.0
        ueberH(5, 82, 4) = 17.2

        ueberH(5, 83, 1) = 29.9
        ueberH(5, 83, 2) = 25.0
        ueberH(5, 83, 3) = 23.0
        ueberH(5, 83, 4) = 17.3

        ueberH(5, 84, 1) = 29.9
        ueberH(5, 84, 2) = 25.0
        ueberH(5, 84, 3) = 23.1
        ueberH(5, 84, 4) = 17.3

        ueberH(5, 85, 1) = 30.0
        ueberH(5, 85, 2) = 25.0
        ueberH(5, 85, 3) = 23.1
        ueberH(5, 85, 4) = 17.3

        ueberH(5, 86, 1) = 30.0
        ueberH(5, 86, 2) = 25.1
        ueberH(5, 86, 3) = 23.2
        ueberH(5, 86, 4) = 17.4

        ueberH(5, 87, 1) = 30.1
        ueberH(5, 87, 2) = 25.1
        ueberH(5, 87, 3) = 23.2
        ueberH(5, 87, 4) = 17.4

        ueberH(5, 88, 1) = 30.1
        ueberH(5, 88, 2) = 25.2
        ueberH(5, 88, 3) = 23.2
        ueberH(5, 88, 4) = 17.4

        ueberH(5, 89, 1) = 30.2
        ueberH(5, 89, 2) = 25.2
        ueberH(5, 89, 3) = 23.2
        ueberH(5, 89, 4) = 17.5

        ' Final row written by Hoehenstufen. GetHoehenStufe uses it for group 5 whenever the
        ' clamped and converted mean diameter is 90.
        ueberH(5, 90, 1) = 30.2
        ueberH(5, 90, 2) = 25.2
        ueberH(5, 90, 3) = 23.3
        ueberH(5, 90, 4) = 17.5

    End Sub

#End Region

End Class
