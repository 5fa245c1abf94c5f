' Computes the derived design values for a two-gear pair and returns them as one indexed Double
' array. It reads gear settings and mirrored basic specs from shared form instances. The
' RadioButton20–23 choices on 設定表示設定 then zero out, or fold in, the shift and adjustment terms,
' and under RadioButton23 ComputeHelicalGearParameters refines offset, helix, pressure angle and
' win2. From the resulting angles it builds nine direction terms v1..v9, the pitch point, the
' pitch-cone angles and axis crossing points, and tooth-thickness corrections. It then builds, for
' each gear, conical or cylindrical tip, root and chamfer coordinates, so each block relies on
' locals set by the blocks above it.
Option Strict Off
Imports VB = Microsoft.VisualBasic
Imports System.Math

Partial Public Class 設計諸元設計
    Inherits Form

#Disable Warning BC42105 ' 関数の戻り値は、使用可能なすべてのコード パスでは設定されないため、関数の結果値は設定されない可能性があります
#Disable Warning BC42105 ' 関数の戻り値は、使用可能なすべてのコード パスでは設定されないため、関数の結果値は設定されない可能性があります
#Disable Warning BC42105 ' 関数の戻り値は、使用可能なすべてのコード パスでは設定されないため、関数の結果値は設定されない可能性があります
#Disable Warning BC42105 ' 関数の戻り値は、使用可能なすべてのコード パスでは設定されないため、関数の結果値は設定されない可能性があります
#Disable Warning BC42105 ' 関数の戻り値は、使用可能なすべてのコード パスでは設定されないため、関数の結果値は設定されない可能性があります
    ''' <summary>
    ''' Results are returned by slot position, not by name, so callers depend on the index layout
    ''' built at the end; any slot not written stays 0.
    ''' </summary>
    Public Function ComputeGearDesignResults() As Double()
        Dim a1, b1, c1 As Double
        Dim thickSum, thick1Adj, thick1, thick1Ext, thick1Term1, thick1Term2, thick2Adj, thick2, thick2Ext, thick2Term1, thick2Term2 As Double
        Dim px, py, pz, centerDist, centerDist0, refVecX, refVecY, refVecZ, refPtX, refPtY, refPtZ As Double
        Dim half1F, half1B, width1Sum, faceW1, depth1, add1, add1F, add1B, ded1, ded1F, ded1B, depth1F, depth1B As Double
        Dim r1F, r1FTip, r1FRoot, r1B, r1BRoot, r1BTip, r1FCham, r1BCham, r1ChamEnd, pitch1R, r1Add, r1Ded As Double
        Dim half2F, half2B, width2Sum, faceW2, depth2, add2, add2F, add2B, ded2, ded2F, ded2B, depth2F, depth2B As Double
        Dim r2F, r2FTip, r2FRoot, r2B, r2BRoot, r2BTip, r2FCham, r2BCham, r2ChamEnd, pitch2R, r2Add, r2Ded As Double
        Dim gearSet1, gearSet11, gearSet12, gearSet13, gearSet14, gearSet21, gearSet22, gearSet23, gearSet24 As Double
        Dim teeth1, teeth2, addC1, addC2, Cf, dedC1, dedC2, kxl As Double
        Dim v1, v2, v3, v4, v5, v6, v7, v8, v9 As Double
        Dim rA1, rA2, rA3, rB1, rB2, rB3, mA1, mA1Eps, mA2, mA3, mB1, mB2, mB3 As Double
        Dim spare70, spare75, spare76, spare105, spare106, spare107 As Double
        Dim denom2, moduleN, pitchDist, radial1, refDist, radial2, ab0, baseRad1, baseRad2 As Double
        Dim relX2, relY2, relZ2, shift1, shift1b, shift2, shift2b As Double
        Dim contactX1, contactY1, contactZ1, contactX1Z, contactY1Z, contactZ1Z As Double
        Dim contactX2, contactY2, contactZ2, contactX2Z, contactY2Z, contactZ2Z As Double
        Dim contact2X, contact2Rot, contact2Rot2, rel2X, rel2Y, rel2Z As Double
        Dim n1a, n1b, n1c, n1za, n1zb, n1zc, n2a, n2b, n2c, n2za, n2zb, n2zc As Double
        Dim e1, Fk, He, refX, refY, refZ As Double
        Dim posX, posY, posZ, posX0, posY0, posZ0, offsetT, centerDiff As Double
        Dim u2a, u2b, u2c, relX2b, relY2b, relZ2b As Double
        Dim paramU, paramV, det As Double
        Dim cone1Off, cone1Apex, cone1ApexF, cone1ApexB, cone1Half As Double
        Dim cone2Off, cone2Apex, cone2ApexF, cone2ApexB, cone2Half As Double
        Dim z1F, z1FTip, z1FRoot, z1B, z1BTip, z1BRoot, z1FCham, z1BCham, z1Add, z1Ded As Double
        Dim z2F, z2FTip, z2FRoot, z2B, z2BTip, z2BRoot, z2FCham, z2BCham, z2Add, z2Ded As Double
        Dim shaftAngle, cone1, tanC1, cone2, tanC2, cone1Z, tanC1Z, angC1Up, angleTol As Double
        Dim cone2Z, tanC2Z, angC2Up, adj1, adj2, retu, helixAngle, win2, tilt, coefA1, tipCoef1, coefA2, tipCoef2, zeroAdj As Double
        Dim 軸平行度H, 軸平行度L, 軸直角度H, 軸直角度L, ratioG, offsetN As Double
        ' Every angle below goes through Sin, Cos, Tan or Atan, so all angles in the spec arrays
        ' are taken as radians.
        Dim π As Double = 3.14159265358979

        ' The declared size is discarded, because the assignment replaces the array reference with
        ' whatever 歯車設定 returns.
        Dim 歯車D(60) As Double
        歯車D = 設定歯車設定.Instance.歯車設定()
        ' Only slots 1, 11–14 and 21–24 of the gear settings are copied into locals.
        gearSet1 = 歯車D(1)
        gearSet11 = 歯車D(11)
        gearSet12 = 歯車D(12)
        gearSet13 = 歯車D(13)
        gearSet14 = 歯車D(14)
        gearSet21 = 歯車D(21)
        gearSet22 = 歯車D(22)
        gearSet23 = 歯車D(23)
        gearSet24 = 歯車D(24)

        ' As with 歯車D, the returned array replaces the declared one, and the local copies below
        ' are what the rest of the method changes, never the array itself.
        Dim 諸元D(100) As Double
        諸元D = 設計基本諸元設計.Instance.GetMirroredSpecs()
        centerDist = 諸元D(11)
        shaftAngle = 諸元D(1)
        Dim pressAngle As Double = 諸元D(2)
        teeth1 = 諸元D(3)
        teeth2 = 諸元D(4)
        ratioG = 諸元D(12)
        offsetN = 諸元D(13)
        helixAngle = 諸元D(14)
        Dim spare74, leadAngle As Double
        Dim win1 As Double = 諸元D(15)
        win2 = 諸元D(16)
        posX = 諸元D(17)
        posY = 諸元D(18)
        posZ = 諸元D(19)
        moduleN = 諸元D(20)
        faceW1 = 諸元D(31)
        faceW2 = 諸元D(32)
        add1 = 諸元D(33)
        ded1 = 諸元D(34)
        add2 = 諸元D(35)
        ded2 = 諸元D(36)
        thick1 = 諸元D(37)
        thick2 = 諸元D(38)
        shift1 = 諸元D(39)
        shift2 = 諸元D(40)
        ' The b copies feed the centre-distance and addendum formulas further down, while shift1
        ' and shift2 go straight to output slots 41 and 42.
        shift1b = shift1
        shift2b = shift2
        coefA1 = 諸元D(41)
        coefA2 = 諸元D(43)
        adj1 = 諸元D(45)
        adj2 = 諸元D(46)
        ' These snapshots keep the values as read, before any radio-button block changes them, and
        ' the addendum step later measures tip and root radii from them.
        centerDist0 = centerDist
        posX0 = posX
        posY0 = posY
        posZ0 = posZ

        ' With RadioButton21 every shift, coefficient and adjustment becomes 0, so the later
        ' thickness and centre-distance terms reduce to their unshifted form and the addendum
        ' recomputation further down is skipped.
        If 設定表示設定.Instance.RadioButton21.Checked = True Then
            shift1 = 0 : shift1b = 0 : shift2 = 0 : shift2b = 0 : coefA1 = 0 : coefA2 = 0
            adj1 = 0 : adj2 = 0
        End If
        ' RadioButton20 folds 軸平行度H into the helix angle and clears both adjustments, so a later
        ' centre-distance widening adds only the shift terms.
        If 設定表示設定.Instance.RadioButton20.Checked = True Then
            helixAngle = helixAngle + 軸平行度H
            adj1 = 0 : adj2 = 0
        End If

        ' Shaft angle, centre distance and helix angle all absorb the axis corrections together.
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            shaftAngle = shaftAngle + 軸直角度H + 軸直角度L
            ' Each gear widens the centre distance by shift times module plus its adjustment, e.g.
            ' moduleN=2, shift1b=0.3, adj1=0.05, shift2b=-0.1, adj2=0 gives +0.65-0.2=+0.45.
            centerDist = centerDist + (shift1b * moduleN + adj1) + (shift2b * moduleN + adj2)
            helixAngle = helixAngle + (軸平行度H - 軸直角度H) - (軸平行度L - 軸直角度L)
        End If

        Dim tanWin1, q3, centerDistE, moduleE, shiftAmt, pitchRadE, helixE, pressAngleE, transAngle1, transAngle2 As Double
        ' First-pass geometry with win1 and win2 forced to 0 produces ab0, which is handed with
        ' the adjusted angles to ComputeHelicalGearParameters through the sss array.
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            win1 = 0
            win2 = 0
            ' With both angles zero this gives a1=0, b1=Sin(helixAngle), c1=Cos(helixAngle).
            a1 = Sin(win1) * Sin(win2)
            b1 = -Cos(helixAngle) * Cos(win1) * Sin(win2) + Sin(helixAngle) * Cos(win2)
            c1 = Sin(helixAngle) * Cos(win1) * Sin(win2) + Cos(helixAngle) * Cos(win2)

            ' kxl is the shared denominator of the pitch point, so a zero kxl yields infinite or
            ' NaN coordinates. For example, shaftAngle=0, helixAngle=0, centerDist=100 and
            ' ratioG=3 give kxl=4, posX=25, posY=0 and posZ=offsetN.
            kxl = b1 * Sin(shaftAngle) + c1 * (Cos(shaftAngle) + ratioG)
            posX = centerDist * (b1 * Sin(shaftAngle) + c1 * Cos(shaftAngle)) / kxl
            posY = (c1 * offsetN - centerDist * a1) * Sin(shaftAngle) / kxl
            posZ = (c1 * offsetN * (Cos(shaftAngle) + ratioG) - centerDist * a1 * Cos(shaftAngle)) / kxl

            ' v7, v8 and v9 repeat a1, b1 and c1, and each triple of v terms is built from the
            ' same win1, helixAngle and win2 products.
            v1 = Cos(win1)
            v2 = Cos(helixAngle) * Sin(win1)
            v3 = -Sin(helixAngle) * Sin(win1)
            v4 = -Sin(win1) * Cos(win2)
            v5 = Cos(helixAngle) * Cos(win1) * Cos(win2) + Sin(helixAngle) * Sin(win2)
            v6 = -Sin(helixAngle) * Cos(win1) * Cos(win2) + Cos(helixAngle) * Sin(win2)
            v7 = Sin(win1) * Sin(win2)
            v8 = -Cos(helixAngle) * Cos(win1) * Sin(win2) + Sin(helixAngle) * Cos(win2)
            v9 = Sin(helixAngle) * Cos(win1) * Sin(win2) + Cos(helixAngle) * Cos(win2)

            ' e1, Fk and He mix the first two v triples through the pressure angle as sin·first
            ' minus cos·second.
            e1 = v1 * Sin(pressAngle) - v4 * Cos(pressAngle)
            Fk = v2 * Sin(pressAngle) - v5 * Cos(pressAngle)
            He = v3 * Sin(pressAngle) - v6 * Cos(pressAngle)
            ' ab comes from the single-argument Atan, so e1=0 gives ±π/2 through an infinite
            ' ratio, or NaN when Fk is also 0; ab0 is then taken from the unadjusted pitch point.
            Dim ab As Double = -Atan(Fk / e1)
            ab0 = (posX + posY / Tan(ab)) * Sin(ab)

            ' The same corrections as the RadioButton22 block are applied after ab0, so ab0
            ' reflects the uncorrected values while the solver receives corrected ones.
            shaftAngle = shaftAngle + 軸直角度H + 軸直角度L
            centerDist = centerDist + (shift1b * moduleN + adj1) + (shift2b * moduleN + adj2)
            helixAngle = helixAngle + (軸平行度H - 軸直角度H) - (軸平行度L - 軸直角度L)

            ' Slots 1–11 carry inputs, with 4 and 6 left at 0, and ComputeHelicalGearParameters
            ' writes its answers into slots 30–42 of this same array.
            Dim sss(45) As Double
            sss(1) = centerDist
            sss(2) = shaftAngle
            sss(3) = ratioG
            sss(5) = helixAngle
            sss(7) = win2
            sss(8) = pressAngle
            sss(9) = 軸直角度H
            sss(10) = 軸直角度L
            sss(11) = ab0

            ' The array is a reference type, so the callee's writes into sss are visible here
            ' without any return value.
            Instance.ComputeHelicalGearParameters(sss)

            ' win1, a1, b1, c1 and the pitch point read here are recomputed unconditionally just
            ' after this block, so from these outputs only offsetN, helixAngle, win2, pressAngle,
            ' q3 and Cf carry forward.
            offsetN = sss(30)
            helixAngle = sss(31)
            win1 = sss(32)
            win2 = sss(33)
            q3 = sss(34)
            a1 = sss(35)
            b1 = sss(36)
            c1 = sss(37)
            posX = sss(38)
            posY = sss(39)
            posZ = sss(40)
            pressAngle = sss(41)
            Cf = sss(42)
        End If
        ' win1 follows from offset, shaft angle, helix and centre distance; offsetN=0 gives
        ' tanWin1=0 and win1=0, and a zero centerDist divides by zero.
        tanWin1 = offsetN * Tan(shaftAngle) / ((Cos(helixAngle) + Tan(shaftAngle) * Sin(helixAngle)) * centerDist)
        win1 = Atan(tanWin1)
        a1 = Sin(win1) * Sin(win2)
        b1 = -Cos(helixAngle) * Cos(win1) * Sin(win2) + Sin(helixAngle) * Cos(win2)
        c1 = Sin(helixAngle) * Cos(win1) * Sin(win2) + Cos(helixAngle) * Cos(win2)

        ' These formulas match the first pass but use the recomputed win1, and their results are
        ' the pitch point every later step and the output use.
        kxl = b1 * Sin(shaftAngle) + c1 * (Cos(shaftAngle) + ratioG)
        posX = centerDist * (b1 * Sin(shaftAngle) + c1 * Cos(shaftAngle)) / kxl
        posY = (c1 * offsetN - centerDist * a1) * Sin(shaftAngle) / kxl
        posZ = (c1 * offsetN * (Cos(shaftAngle) + ratioG) - centerDist * a1 * Cos(shaftAngle)) / kxl

        ' This v1..v9 set is the one stored in slots 58–66 and used by all contact and cone
        ' calculations below.
        v1 = Cos(win1)
        v2 = Cos(helixAngle) * Sin(win1)
        v3 = -Sin(helixAngle) * Sin(win1)
        v4 = -Sin(win1) * Cos(win2)
        v5 = Cos(helixAngle) * Cos(win1) * Cos(win2) + Sin(helixAngle) * Sin(win2)
        v6 = -Sin(helixAngle) * Cos(win1) * Cos(win2) + Cos(helixAngle) * Sin(win2)
        v7 = Sin(win1) * Sin(win2)
        v8 = -Cos(helixAngle) * Cos(win1) * Sin(win2) + Sin(helixAngle) * Cos(win2)
        v9 = Sin(helixAngle) * Cos(win1) * Sin(win2) + Cos(helixAngle) * Cos(win2)

        e1 = v1 * Sin(pressAngle) - v4 * Cos(pressAngle)
        Fk = v2 * Sin(pressAngle) - v5 * Cos(pressAngle)
        He = v3 * Sin(pressAngle) - v6 * Cos(pressAngle)
        ' retu is the negated Atan of v6/v9; it feeds leadAngle and output slot 73.
        retu = Atan(v6 / v9)
        retu = -retu

        ' pitchDist is the distance from the point (0, 0, offsetN) to the pitch point, e.g.
        ' posX=3, posY=4, posZ=offsetN gives 5.
        pitchDist = Sqrt(posX * posX + posY * posY + (posZ - offsetN) * (posZ - offsetN))
        ' The reference point uses the pitch-point formulas with ratioG removed from the
        ' denominator and x fixed at centerDist.
        denom2 = b1 * Sin(shaftAngle) + c1 * Cos(shaftAngle)
        refX = centerDist
        refY = (c1 * offsetN - centerDist * a1) * Sin(shaftAngle) / denom2
        refZ = (c1 * offsetN * Cos(shaftAngle) - centerDist * a1 * Cos(shaftAngle)) / denom2

        ' refDist is the straight distance from the pitch point to that reference point, stored in
        ' slot 72.
        refDist = Sqrt((refX - posX) * (refX - posX) + (refY - posY) * (refY - posY) + (refZ - posZ) * (refZ - posZ))

        ' radial1 is the pitch point's radius about the z axis; relX2..relZ2 move it by centerDist
        ' along x and rotate it about x by shaftAngle, so radial2 is its radius about the second
        ' gear's axis.
        radial1 = Sqrt(posX ^ 2 + posY ^ 2)
        relX2 = posX - centerDist
        relY2 = posY * Cos(shaftAngle) - posZ * Sin(shaftAngle)
        relZ2 = posY * Sin(shaftAngle) + posZ * Cos(shaftAngle)

        radial2 = Sqrt(relX2 ^ 2 + relY2 ^ 2)

        ' refPt steps pitchDist along the first v triple from (0, 0, offsetN); refVec mixes the
        ' third v triple with offsetN, and both go to slots 93–98.
        refPtX = v1 * pitchDist
        refPtY = v2 * pitchDist
        refPtZ = v3 * pitchDist + offsetN
        refVecX = -(v3 * offsetN + pitchDist)
        refVecY = -v6 * offsetN
        refVecZ = -v9 * offsetN
        ' Only coefficients below -0.25 affect the tip, e.g. coefA1=-0.4 gives tipCoef1=-0.15
        ' while -0.2 gives 0; the same rule is repeated in the addendum step.
        If coefA1 < -0.25 Then
            tipCoef1 = coefA1 + 0.25
        Else
            tipCoef1 = 0
        End If

        ' A fresh copy of the specs is read so the thickness step uses the values as read,
        ' untouched by the radio-button changes to the locals.
        Dim 諸元E(100) As Double
        諸元E = 設計基本諸元設計.Instance.GetMirroredSpecs()
        centerDistE = 諸元E(11)
        pressAngleE = 諸元E(2)
        helixE = 諸元E(14)
        pitchRadE = 諸元E(17)
        moduleE = 諸元E(20)
        helixE = Abs(helixE)
        ' Gear 1 uses the helix angle and gear 2 its complement: pressAngleE=0.349 with helixE=0
        ' keeps transAngle1=0.349, while Cos(π/2) is near zero and pushes transAngle2 close to
        ' π/2.
        transAngle1 = Atan(Tan(pressAngleE) / Cos(helixE))
        transAngle1 = Abs(transAngle1)
        transAngle2 = Atan(Tan(pressAngleE) / Cos(π / 2 - helixE))
        transAngle2 = Abs(transAngle2)
        ' baseRad1 scales pitchRadE and baseRad2 scales centerDistE-pitchRadE by Cos(transAngle1);
        ' pitchRadE=30, centerDistE=80 and transAngle1=0.349 give about 28.19 and 46.98.
        ab0 = pitchRadE * Cos(transAngle1)
        baseRad1 = ab0
        baseRad2 = (centerDistE - pitchRadE) * Cos(transAngle1)
        shiftAmt = moduleE * shift1b
        thick1Ext = 0
        shiftAmt = moduleE * shift2b
        thick2Ext = 0
        ' Under RadioButton23 each thickness gains 2·(adj-moduleE·coefA)·Tan(transAngle)·Cos(helix
        ' term). For example thick1=3.14, moduleE=2, coefA1=-0.1, adj1=0, helixE=0 and
        ' transAngle1=0.349 give about 3.14+0.146=3.286.
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            thick1Ext = 2 * thick1Ext
            thick1Term1 = 2 * (-moduleE * coefA1) * Tan(transAngle1) * Cos(helixE)
            thick1Term2 = 2 * adj1 * Tan(transAngle1) * Cos(helixE)
            thick1Adj = thick1 + thick1Ext + 2 * (adj1 - moduleE * coefA1) * Tan(transAngle1) * Cos(helixE)
            thick2Ext = 2 * thick2Ext
            thick2Term1 = 2 * (-moduleE * coefA2) * Tan(transAngle2) * Cos(π / 2 - helixE)
            thick2Term2 = 2 * adj2 * Tan(transAngle2) * Cos(π / 2 - helixE)
            thick2Adj = thick2 + thick2Ext + 2 * (adj2 - moduleE * coefA2) * Tan(transAngle2) * Cos(π / 2 - helixE)
            thickSum = thick1Adj + thick2Adj
        Else
            thick1Ext = 0
            thick1Term1 = 2 * (-moduleE * coefA1) * Tan(transAngle1) * Cos(helixE)
            thick1Term2 = 0
            thick1Adj = thick1 + 2 * (-moduleE * coefA1) * Tan(transAngle1) * Cos(helixE)
            thick2Ext = 0
            thick2Term1 = 2 * (-moduleE * coefA2) * Tan(transAngle2) * Cos(π / 2 - helixE)
            thick2Term2 = 0
            thick2Adj = thick2 + 2 * (-moduleE * coefA2) * Tan(transAngle2) * Cos(π / 2 - helixE)
            thickSum = thick1Adj + thick2Adj
        End If

        ' leadAngle is stored twice, in slot 99, from the pressure angle and retu.
        leadAngle = Atan(Tan(pressAngle) / Cos(retu))
        ' The third v triple is turned by the pressure angle and then by tilt, and the cone angle
        ' is Atan of the first component's size over the length of the other two.
        n1a = (v3 * Cos(pressAngle) + v6 * Sin(pressAngle)) * Cos(tilt) + v9 * Sin(tilt)
        n1b = -v3 * Sin(pressAngle) + v6 * Cos(pressAngle)
        n1c = -(v3 * Cos(pressAngle) + v6 * Sin(pressAngle)) * Sin(tilt) + v9 * Cos(tilt)
        tanC1 = Abs(n1a) / Sqrt(n1b * n1b + n1c * n1c)
        cone1 = Atan(tanC1)
        ' With both angles set to 0 this reduces to tanC1Z=|v3|/Sqrt(v6²+v9²), so v3=0 gives
        ' cone1Z=0 and the cylindrical branch further down.
        n1za = (v3 * Cos(0) + v6 * Sin(0)) * Cos(0) + v9 * Sin(0)
        n1zb = -v3 * Sin(0) + v6 * Cos(0)
        n1zc = -(v3 * Cos(0) + v6 * Sin(0)) * Sin(0) + v9 * Cos(0)
        tanC1Z = Abs(n1za) / Sqrt(n1zb * n1zb + n1zc * n1zc)
        cone1Z = Atan(tanC1Z)
        ' Angles under 0.001 degree, about 1.745e-5 rad, are zeroed so the crossing-point solve is
        ' skipped and the contact values stay 0.
        If cone1 < 0.001 * π / 180 Then
            cone1 = 0
        End If
        If cone1 >= 0.001 * π / 180 Then
            ' Two directions rA and rB in the local frame are carried through v1..v9 into mA and
            ' mB, and the plane through the pitch-side point p they span is then solved for where
            ' x=0 and y=0 on the first gear's axis.
            rA1 = -Sin(pressAngle)
            rB1 = -Cos(pressAngle) * Sin(tilt)
            rA2 = Cos(pressAngle)
            rB2 = -Sin(pressAngle) * Sin(tilt)
            rA3 = 0
            rB3 = Cos(tilt)
            mA1 = v1 * rA1 + v4 * rA2
            mA2 = v2 * rA1 + v5 * rA2
            mA3 = v3 * rA1 + v6 * rA2
            mB1 = v1 * rB1 + v4 * rB2 + v7 * rB3
            mB2 = v2 * rB1 + v5 * rB2 + v8 * rB3
            mB3 = v3 * rB1 + v6 * rB2 + v9 * rB3
            pitchDist = Sqrt(posX * posX + posY * posY + (posZ - offsetN) * (posZ - offsetN))
            px = v1 * pitchDist
            py = v2 * pitchDist
            pz = v3 * pitchDist + offsetN
            ' By Cramer's rule on mA1·u+mB1·v=-px and mA2·u+mB2·v=-py; det=0 gives infinite or NaN
            ' values.
            det = -mA2 * mB1 + mA1 * mB2
            paramV = (mA2 * px - mA1 * py) / det
            ' Adding 1e-5 keeps an exactly zero mA1 from dividing by zero, at the price of a tiny
            ' bias in paramU.
            mA1Eps = mA1 + 0.00001
            paramU = (-mB1 * paramV - px) / mA1Eps
            contactX1 = 0
            contactY1 = 0
            contactZ1 = mA3 * paramU + mB3 * paramV + pz
        End If
        ' This uses > rather than >=, so a cone1Z of exactly 0.001 degree skips this solve; det
        ' also gets 1e-5 added here.
        If cone1Z < 0.001 * π / 180 Then
            cone1Z = 0
        End If
        If cone1Z > 0.001 * π / 180 Then
            rA1 = -Sin(0)
            rB1 = -Cos(0) * Sin(tilt)
            rA2 = Cos(0)
            rB2 = -Sin(0) * Sin(tilt)
            rA3 = 0
            rB3 = Cos(tilt)
            mA1 = v1 * rA1 + v4 * rA2
            mA2 = v2 * rA1 + v5 * rA2
            mA3 = v3 * rA1 + v6 * rA2
            mB1 = v1 * rB1 + v4 * rB2 + v7 * rB3
            mB2 = v2 * rB1 + v5 * rB2 + v8 * rB3
            mB3 = v3 * rB1 + v6 * rB2 + v9 * rB3
            pitchDist = Sqrt(posX * posX + posY * posY + (posZ - offsetN) * (posZ - offsetN))
            px = v1 * pitchDist
            py = v2 * pitchDist
            pz = v3 * pitchDist + offsetN
            det = -mA2 * mB1 + mA1 * mB2
            paramV = (mA2 * px - mA1 * py) / (det + 0.00001)
            mA1Eps = mA1 + 0.00001
            paramU = (-mB1 * paramV - px) / mA1Eps
            contactX1Z = 0
            contactY1Z = 0
            contactZ1Z = mA3 * paramU + mB3 * paramV + pz
        End If

        ' u2a..u2c express the second gear's axis direction, (0, Sin, Cos) of shaftAngle, through
        ' the v triples, and feed the same cone-angle construction as for gear 1.
        u2a = v2 * Sin(shaftAngle) + v3 * Cos(shaftAngle)
        u2b = v5 * Sin(shaftAngle) + v6 * Cos(shaftAngle)
        u2c = v8 * Sin(shaftAngle) + v9 * Cos(shaftAngle)
        n2a = (u2a * Cos(pressAngle) + u2b * Sin(pressAngle)) * Cos(tilt) + u2c * Sin(tilt)
        n2b = -u2a * Sin(pressAngle) + u2b * Cos(pressAngle)
        n2c = -(u2a * Cos(pressAngle) + u2b * Sin(pressAngle)) * Sin(tilt) + u2c * Cos(tilt)
        ' A zero denominator here, when n2b and n2c both vanish, makes the ratio infinite and
        ' cone2 becomes π/2.
        tanC2 = Abs(n2a) / Sqrt(n2b * n2b + n2c * n2c)
        cone2 = Atan(tanC2)
        n2za = (u2a * Cos(0) + u2b * Sin(0)) * Cos(0) + u2c * Sin(0)
        n2zb = -u2a * Sin(0) + u2b * Cos(0)
        n2zc = -(u2a * Cos(0) + u2b * Sin(0)) * Sin(0) + u2c * Cos(0)
        tanC2Z = Abs(n2za) / Sqrt(n2zb * n2zb + n2zc * n2zc)
        cone2Z = Atan(tanC2Z)
        ' Same threshold as for gear 1; below it cone2 is zeroed and the contact values keep 0.
        If cone2 < 0.001 * π / 180 Then
            cone2 = 0
        End If
        If cone2 >= 0.001 * π / 180 Then
            rA1 = -Sin(pressAngle)
            rB1 = -Cos(pressAngle) * Sin(tilt)
            rA2 = Cos(pressAngle)
            rB2 = -Sin(pressAngle) * Sin(tilt)
            rA3 = 0
            rB3 = Cos(tilt)
            mA1 = v1 * rA1 + v4 * rA2
            mA2 = v2 * rA1 + v5 * rA2
            mA3 = v3 * rA1 + v6 * rA2
            mB1 = v1 * rB1 + v4 * rB2 + v7 * rB3
            mB2 = v2 * rB1 + v5 * rB2 + v8 * rB3
            mB3 = v3 * rB1 + v6 * rB2 + v9 * rB3
            pitchDist = Sqrt(posX * posX + posY * posY + (posZ - offsetN) * (posZ - offsetN))
            px = v1 * pitchDist
            py = v2 * pitchDist
            pz = v3 * pitchDist + offsetN
            ' Here the point must lie on the second gear's axis line, x=centerDist and
            ' y=z·Tan(shaftAngle); 0.0001 is added to det. With shaftAngle=0 the line becomes y=0
            ' at x=centerDist.
            det = mB1 * (mA2 - mA3 * Tan(shaftAngle)) + mA1 * (-mB2 + mB3 * Tan(shaftAngle)) + 0.0001
            paramV = ((mA2 - mA3 * Tan(shaftAngle)) * (centerDist - px) - mA1 * (-py + pz * Tan(shaftAngle))) / det
            paramU = (-mB1 * paramV + centerDist - px) / mA1
            contactZ2 = mA3 * paramU + mB3 * paramV + pz
            contactX2 = centerDist
            contactY2 = contactZ2 * Tan(shaftAngle)
            ' Between 1.57 and 1.571 rad Tan(shaftAngle) grows huge, so the solve is redone with
            ' x=centerDist and z=0 in place of the tangent relation.
            If shaftAngle < 1.571 And shaftAngle > 1.57 Then
                paramV = (-mA1 * pz - mA3 * centerDist + mA3 * px) / (mA1 * mB3 - mA3 * mB1)
                paramU = -(mB3 * paramV + pz) / mA3
                contactX2 = centerDist
                contactY2 = mA2 * paramU + mB2 * paramV + py
                contactZ2 = 0
            End If
        End If
        ' The same crossing-point solve with pressure angle and tilt taken as 0, filling the
        ' Z-suffixed contact values.
        If cone2Z < 0.001 * π / 180 Then
            cone2Z = 0
        End If
        If cone2Z >= 0.001 * π / 180 Then
            rA1 = -Sin(0)
            rB1 = -Cos(0) * Sin(tilt)
            rA2 = Cos(0)
            rB2 = -Sin(0) * Sin(tilt)
            rA3 = 0
            rB3 = Cos(tilt)
            mA1 = v1 * rA1 + v4 * rA2
            mA2 = v2 * rA1 + v5 * rA2
            mA3 = v3 * rA1 + v6 * rA2
            mB1 = v1 * rB1 + v4 * rB2 + v7 * rB3
            mB2 = v2 * rB1 + v5 * rB2 + v8 * rB3
            mB3 = v3 * rB1 + v6 * rB2 + v9 * rB3
            pitchDist = Sqrt(posX * posX + posY * posY + (posZ - offsetN) * (posZ - offsetN))
            px = v1 * pitchDist
            py = v2 * pitchDist
            pz = v3 * pitchDist + offsetN
            det = mB1 * (mA2 - mA3 * Tan(shaftAngle)) + mA1 * (-mB2 + mB3 * Tan(shaftAngle)) + 0.0001
            paramV = ((mA2 - mA3 * Tan(shaftAngle)) * (centerDist - px) - mA1 * (-py + pz * Tan(shaftAngle))) / det
            paramU = (-mB1 * paramV + centerDist - px) / (mA1 + 0.00001)
            contactZ2Z = mA3 * paramU + mB3 * paramV + pz
            contactX2Z = centerDist
            contactY2Z = contactZ2Z * Tan(shaftAngle)
            If shaftAngle < 1.571 And shaftAngle > 1.57 Then
                paramV = (-mA1 * pz - mA3 * centerDist + mA3 * px) / (mA1 * mB3 - mA3 * mB1)
                paramU = -(mB3 * paramV + pz) / mA3
                contactX2Z = centerDist
                contactY2Z = mA2 * paramU + mB2 * paramV + py
                contactZ2Z = 0
            End If
        End If

        ' When RadioButton21 is checked, addendum and dedendum stay as read; otherwise they are
        ' rebuilt from module, shift and coefficient, and then measured from the current pitch
        ' point.
        If 設定表示設定.Instance.RadioButton21.Checked = True Then
        Else
            zeroAdj = 0
            If coefA1 < -0.25 Then
                tipCoef1 = coefA1 + 0.25
            Else
                tipCoef1 = 0
            End If
            ' With moduleN=2, shift1b=0.2 and coefA1=0 this gives addC1=2.4 and dedC1=2.1, and
            ' posX0=20 then puts r1FTip at 22.4 and r1FRoot at 17.9.
            addC1 = moduleN + moduleN * (shift1b + tipCoef1) - zeroAdj
            dedC1 = 1.25 * moduleN - moduleN * (shift1b + coefA1) + zeroAdj
            r1FTip = posX0 + addC1
            r1FRoot = posX0 - dedC1
            If coefA2 < -0.25 Then
                tipCoef2 = coefA2 + 0.25
            Else
                tipCoef2 = 0
            End If
            addC2 = moduleN + moduleN * (shift2b + tipCoef2) + zeroAdj
            dedC2 = 1.25 * moduleN - moduleN * (shift2b + coefA2) - zeroAdj
            ' The second gear's pitch radius is taken as centerDist0-posX0, and relX2b..relZ2b
            ' place the pitch point in its frame with sign changes on x and y.
            r2FTip = centerDist0 - posX0 + addC2
            r2FRoot = centerDist0 - posX0 - dedC2
            relX2b = -posX + centerDist
            relY2b = -posY * Cos(shaftAngle) + posZ * Sin(shaftAngle)
            relZ2b = posY * Sin(shaftAngle) + posZ * Cos(shaftAngle)
            centerDiff = centerDist - offsetT
            ' Addendum and dedendum become distances from the actual pitch radius, so a pitch
            ' point at posX=20, posY=0 keeps add1=2.4 from the example above.
            addC1 = r1FTip - Sqrt(posX ^ 2 + posY ^ 2)
            dedC1 = Sqrt(posX ^ 2 + posY ^ 2) - r1FRoot
            addC2 = r2FTip - Sqrt(relX2b ^ 2 + relY2b ^ 2)
            dedC2 = Sqrt(relX2b ^ 2 + relY2b ^ 2) - r2FRoot
            add1 = addC1
            ded1 = dedC1
            add2 = addC2
            ded2 = dedC2
        End If

        ' A cone angle of exactly 0.0001 rad meets neither comparison, so neither profile branch
        ' runs and the gear-1 profile values stay 0.
        angleTol = 0.0001
        ' The face is split evenly around the pitch point, and tip and root distances are laid
        ' along the pitch cone at angle cone1Z. For example, cone1Z=π/4, ded1=2.5 and pitch1R=50
        ' give z1Ded=posZ+1.768 and r1Ded≈48.23.
        If cone1Z > angleTol Then
            half1F = faceW1 / 2
            half1B = faceW1 / 2
            width1Sum = half1F + half1B
            depth1 = add1 + ded1
            pitch1R = Sqrt(posX * posX + posY * posY)
            ' Tan(cone1Z) is never zero inside this branch, because cone1Z is above 0.0001 rad.
            z1Ded = posZ + ded1 * Sin(cone1Z)
            r1Ded = pitch1R - (z1Ded - posZ) / Tan(cone1Z)
            z1Add = posZ - add1 * Sin(cone1Z)
            r1Add = pitch1R - (z1Add - posZ) / Tan(cone1Z)
            ' tanC1Z is reused here to hold the root cone angle, not a tangent, and that angle is
            ' what goes to slot 118; angC1Up is the tip cone angle.
            tanC1Z = Atan(-ded1 / Sqrt(posX * posX + posY * posY) * Sin(cone1Z)) + cone1Z
            angC1Up = Atan(add1 / Sqrt(posX * posX + posY * posY) * Sin(cone1Z)) + cone1Z
            ' The front end loses and the back end gains half the face width times the tangent of
            ' the tip or root angle difference, so the tooth deepens toward the back.
            add1F = add1 - half1F * Tan(angC1Up - cone1Z)
            ded1F = ded1 - half1F * Tan(cone1Z - tanC1Z)
            depth1F = add1F + ded1F
            add1B = add1 + half1B * Tan(angC1Up - cone1Z)
            ded1B = ded1 + half1B * Tan(cone1Z - tanC1Z)
            depth1B = add1B + ded1B
            pitch1R = Sqrt(posX * posX + posY * posY)
            ' Front and back radii move by half-width·Sin(cone1Z) along the cone, and their z
            ' follows as the radius change divided by Tan(cone1Z).
            r1F = pitch1R - half1F * Sin(cone1Z)
            r1B = pitch1R + half1B * Sin(cone1Z)
            z1F = posZ + (r1F - pitch1R) / Tan(cone1Z)
            z1B = posZ + (r1B - pitch1R) / Tan(cone1Z)
            z1FTip = z1F - add1F * Sin(cone1Z)
            r1FTip = r1F - (z1FTip - z1F) / Tan(cone1Z)
            z1BTip = z1B - add1B * Sin(cone1Z)
            r1BTip = r1B - (z1BTip - z1B) / Tan(cone1Z)
            z1FRoot = z1F + ded1F * Sin(cone1Z)
            r1FRoot = r1F - (z1FRoot - z1F) / Tan(cone1Z)
            z1BRoot = z1B + ded1B * Sin(cone1Z)
            r1BRoot = r1B - (z1BRoot - z1B) / Tan(cone1Z)
            ' contactZ1/Sqrt(contactZ1²) is the sign of contactZ1, so with contactY1=0 this equals
            ' contactZ1, and a contactZ1 of 0 gives 0/0, which is NaN.
            cone1Off = contactZ1 / Sqrt(contactZ1 * contactZ1) * Sqrt(contactY1 * contactY1 + contactZ1 * contactZ1)
            ' The apex position adds cone1Off to pitch1R·(Tan+1/Tan) of the cone angle; the front
            ' and back apexes shift by half-width/Cos(cone1Z).
            cone1Apex = pitch1R * (Tan(cone1Z) + 1 / Tan(cone1Z)) + cone1Off
            cone1ApexB = cone1Apex + half1B / Cos(cone1Z)
            cone1Half = -(π / 2 - cone1Z)
            ' The chamfer points sit fixed distances beyond the root, 2 at the back and 0.1 at the
            ' front, in the same length units as the specs.
            z1BCham = z1BRoot + 2
            r1BCham = r1B - (z1BCham - z1B) / Tan(cone1Z)
            cone1ApexF = cone1Apex - half1F / Cos(cone1Z)
            cone1Half = -(π / 2 - cone1Z)
            z1FCham = z1FRoot + 0.1
            r1FCham = r1F - (z1FCham - z1F) / Tan(cone1Z)
            r1ChamEnd = r1FCham - 10
        End If
        ' For a cylindrical gear each face end gets a 45-degree chamfer line, with faces at
        ' ±faceW1/2 around z=0.
        If cone1Z < angleTol Then
            pitch1R = Sqrt(posX * posX + posY * posY)
            Dim z1FLine, z1BLine As Double
            Dim chamAngle1 As Double = π / 4
            half1F = faceW1 / 2
            half1B = faceW1 / 2
            width1Sum = half1F + half1B
            depth1 = add1 + ded1
            z1FCham = -half1F
            z1BCham = half1B
            ' The chamfer starts a tenth of a module below the tip. For example, pitch1R=20,
            ' add1=2 and moduleN=2 give r1FCham=21.8, and with faceW1=20 z1FTip=-10+0.2=-9.8.
            r1FCham = pitch1R + add1 - moduleN * 1 / 10
            r1BCham = r1FCham
            r1ChamEnd = (pitch1R - ded1) / 2
            ' A radius below the chamfer start stays on the flat face; above it the z position
            ' moves inward along the 45-degree line.
            If pitch1R < r1FCham Then
                z1F = z1FCham
            Else
                z1F = z1FCham + (pitch1R - r1FCham) / Tan(chamAngle1)
            End If
            If pitch1R < r1BCham Then
                z1B = z1BCham
            Else
                z1B = z1BCham - (pitch1R - r1BCham) / Tan(chamAngle1)
            End If
            r1FTip = pitch1R + add1
            z1FTip = z1FCham + (pitch1R + add1 - r1FCham) / Tan(chamAngle1)
            z1BTip = z1BCham - (pitch1R + add1 - r1BCham) / Tan(chamAngle1)
            r1FRoot = pitch1R - ded1
            If r1FRoot < r1FCham Then
                z1FRoot = z1FCham
            Else
                z1FRoot = z1FCham + (pitch1R - ded1 - r1FCham) / Tan(chamAngle1)
            End If
            If r1FRoot < r1BCham Then
                z1BRoot = z1BCham
            Else
                z1BRoot = z1BCham - (pitch1R - ded1 - r1BCham) / Tan(chamAngle1)
            End If
            ' The two 45-degree lines are run down to radius 0, and those z positions stand in for
            ' the offset and front apex of the conical case.
            z1BLine = z1BCham + r1BCham / Tan(chamAngle1)
            z1FLine = z1FCham - r1FCham / Tan(chamAngle1)
            cone1Off = z1BLine
            cone1Half = chamAngle1
            r1BTip = r1FTip
            cone1ApexF = z1FLine
            cone1Half = chamAngle1
        End If

        angleTol = 0.0001
        ' Gear 2 repeats the conical construction in its own frame, and its chamfer offsets are
        ' 0.1 at the front, 2 at the back and 0.5 for the end radius.
        If cone2Z > angleTol Then
            ' rel2X..rel2Z put the pitch point in the second gear's frame with the same shift and
            ' rotation used for relX2..relZ2.
            rel2X = posX - centerDist
            rel2Y = posY * Cos(shaftAngle) - posZ * Sin(shaftAngle)
            rel2Z = posY * Sin(shaftAngle) + posZ * Cos(shaftAngle)
            contact2Rot = contactY2 * Cos(shaftAngle) - contactZ2 * Sin(shaftAngle)
            contact2X = centerDist
            contact2Rot2 = contactY2 * Sin(shaftAngle) + contactZ2 * Cos(shaftAngle)
            half2F = faceW2 / 2
            half2B = faceW2 / 2
            width2Sum = half2F + half2B
            depth2 = add2 + ded2
            pitch2R = Sqrt(rel2X * rel2X + rel2Y * rel2Y)
            z2Ded = rel2Z + ded2 * Sin(cone2Z)
            r2Ded = pitch2R - (z2Ded - rel2Z) / Tan(cone2Z)
            z2Add = rel2Z - add2 * Sin(cone2Z)
            r2Add = pitch2R - (z2Add - rel2Z) / Tan(cone2Z)
            tanC2Z = Atan(-ded2 / Sqrt(rel2X * rel2X + rel2Y * rel2Y) * Sin(cone2Z)) + cone2Z
            angC2Up = Atan(add2 / Sqrt(rel2X * rel2X + rel2Y * rel2Y) * Sin(cone2Z)) + cone2Z
            add2F = add2 - half2F * Tan(angC2Up - cone2Z)
            ded2F = ded2 - half2F * Tan(cone2Z - tanC2Z)
            depth2F = add2F + ded2F
            add2B = add2 + half2B * Tan(angC2Up - cone2Z)
            ded2B = ded2 + half2B * Tan(cone2Z - tanC2Z)
            depth2B = add2B + ded2B
            pitch2R = Sqrt(rel2X * rel2X + rel2Y * rel2Y)
            r2F = pitch2R - half2F * Sin(cone2Z)
            r2B = pitch2R + half2B * Sin(cone2Z)
            z2F = rel2Z + (r2F - pitch2R) / Tan(cone2Z)
            z2B = rel2Z + (r2B - pitch2R) / Tan(cone2Z)
            z2FTip = rel2Z + (r2F - pitch2R) / Tan(cone2Z) - add2F * Sin(cone2Z)
            r2FTip = r2F - (z2FTip - z2F) / Tan(cone2Z)
            z2BTip = rel2Z + (r2B - pitch2R) / Tan(cone2Z) - add2B * Sin(cone2Z)
            r2BTip = r2B - (z2BTip - z2B) / Tan(cone2Z)
            z2FRoot = rel2Z + (r2F - pitch2R) / Tan(cone2Z) + ded2F * Sin(cone2Z)
            r2FRoot = r2F - (z2FRoot - z2F) / Tan(cone2Z)
            z2BRoot = rel2Z + (r2B - pitch2R) / Tan(cone2Z) + ded2B * Sin(cone2Z)
            r2BRoot = r2B - (z2BRoot - z2B) / Tan(cone2Z)
            z2FCham = z2FRoot + 0.1
            z2BCham = z2BRoot + 2
            ' The sign here is taken from contactY2, not contactZ2, so a contactY2 of 0 gives NaN.
            cone2Off = contactY2 / Sqrt(contactY2 * contactY2) * Sqrt(contactY2 * contactY2 + contactZ2 * contactZ2)
            cone2Apex = pitch2R * (Tan(cone2Z) + 1 / Tan(cone2Z)) + cone2Off
            cone2ApexB = cone2Apex + half2B / Cos(cone2Z)
            cone2Half = -(π / 2 - cone2Z)
            r2BCham = r2B - (z2BCham - z2B) / Tan(cone2Z)
            cone2ApexF = cone2Apex - half2F / Cos(cone2Z)
            cone2Half = -(π / 2 - cone2Z)
            r2FCham = r2F - (z2FCham - z2F) / Tan(cone2Z)
            r2ChamEnd = r2FCham - 0.5
        End If
        ' Cylindrical gear 2 centres its faces on rel2Z, and its chamfer starts two thirds of a
        ' module below the tip.
        If cone2Z < angleTol Then
            rel2X = posX - centerDist
            rel2Y = posY * Cos(shaftAngle) - posZ * Sin(shaftAngle)
            rel2Z = posY * Sin(shaftAngle) + posZ * Cos(shaftAngle)
            pitch2R = Sqrt(rel2X * rel2X + rel2Y * rel2Y)
            Dim z2FLine, z2BLine As Double
            Dim chamAngle2 As Double = π / 4
            half2F = faceW2 / 2
            half2B = faceW2 / 2
            width2Sum = half2F + half2B
            depth2 = add2 + ded2
            z2FCham = rel2Z - half2F
            z2BCham = half2B
            ' Only this second assignment counts, so the back face sits at rel2Z+half2B.
            z2BCham = rel2Z + half2B
            ' For example, pitch2R=60, add2=2 and moduleN=3 give r2FCham=60; pitch2R is not below
            ' it, so z2F=z2FCham.
            r2FCham = pitch2R + add2 - moduleN * 2 / 3
            r2BCham = r2FCham
            r2ChamEnd = (pitch2R - ded2) / 2
            If pitch2R < r2FCham Then
                z2F = z2FCham
            Else
                z2F = z2FCham + (pitch2R - r2FCham) / Tan(chamAngle2)
            End If
            If pitch2R < r2BCham Then
                z2B = z2BCham
            Else
                z2B = z2BCham - (pitch2R - r2BCham) / Tan(chamAngle2)
            End If
            r2FTip = pitch2R + add2
            z2FTip = z2FCham + (pitch2R + add2 - r2FCham) / Tan(chamAngle2)
            z2BTip = z2BCham - (pitch2R + add2 - r2BCham) / Tan(chamAngle2)
            r2FRoot = pitch2R - ded2
            If r2FRoot < r2FCham Then
                z2FRoot = z2FCham
            Else
                z2FRoot = z2FCham + (pitch2R - ded2 - r2FCham) / Tan(chamAngle2)
            End If
            If r2FRoot < r2BCham Then
                z2BRoot = z2BCham
            Else
                z2BRoot = z2BCham - (pitch2R - ded2 - r2BCham) / Tan(chamAngle2)
            End If
            z2BLine = z2BCham + r2BCham / Tan(chamAngle2)
            z2FLine = z2FCham - r2FCham / Tan(chamAngle2)
            cone2Off = z2BLine
            cone2Half = chamAngle2
            r2BTip = r2FTip
            cone2ApexF = z2FLine
            cone2Half = chamAngle2
        End If

        ' The result has 301 slots (0..300). Slots 1–46 hold the adjusted specs and 52–99 the
        ' shared geometry; 101–162 hold gear-1 profile points and 204–268 gear-2 points, and
        ' several values are written to more than one slot.
        Dim 仕様後B(300) As Double
        仕様後B(11) = centerDist
        仕様後B(1) = shaftAngle
        仕様後B(3) = teeth1
        仕様後B(4) = teeth2
        仕様後B(12) = ratioG
        仕様後B(13) = offsetN
        仕様後B(14) = helixAngle
        仕様後B(15) = win1
        仕様後B(16) = win2
        仕様後B(17) = posX
        仕様後B(18) = posY
        仕様後B(19) = posZ
        仕様後B(20) = moduleN
        仕様後B(2) = pressAngle
        仕様後B(31) = faceW1
        仕様後B(32) = faceW2
        仕様後B(33) = add1
        仕様後B(34) = ded1
        仕様後B(35) = add2
        仕様後B(36) = ded2
        仕様後B(37) = thick1
        仕様後B(38) = thick2
        仕様後B(41) = shift1
        仕様後B(42) = shift2
        仕様後B(43) = coefA1
        仕様後B(44) = coefA2
        仕様後B(45) = adj1
        仕様後B(46) = adj2
        仕様後B(39) = thick1Adj
        仕様後B(40) = thick2Adj
        仕様後B(52) = thickSum
        仕様後B(99) = leadAngle
        仕様後B(53) = a1
        仕様後B(54) = b1
        仕様後B(55) = c1
        仕様後B(58) = v1
        仕様後B(59) = v2
        仕様後B(60) = v3
        仕様後B(61) = v4
        仕様後B(62) = v5
        仕様後B(63) = v6
        仕様後B(64) = v7
        仕様後B(65) = v8
        仕様後B(66) = v9
        仕様後B(93) = refPtX
        仕様後B(94) = refPtY
        仕様後B(95) = refPtZ
        仕様後B(96) = refVecX
        仕様後B(97) = refVecY
        仕様後B(98) = refVecZ
        仕様後B(67) = e1
        仕様後B(68) = Fk
        仕様後B(69) = He
        仕様後B(73) = retu
        仕様後B(71) = pitchDist
        仕様後B(72) = refDist
        仕様後B(56) = radial1
        仕様後B(57) = radial2
        仕様後B(77) = cone1
        仕様後B(78) = contactX1
        仕様後B(79) = contactY1
        仕様後B(80) = contactZ1
        仕様後B(81) = cone2
        仕様後B(82) = contactX2
        仕様後B(83) = contactY2
        仕様後B(84) = contactZ2
        仕様後B(85) = cone1Z
        仕様後B(86) = contactX1Z
        仕様後B(87) = contactY1Z
        仕様後B(88) = contactZ1Z
        仕様後B(89) = cone2Z
        仕様後B(90) = contactX2Z
        仕様後B(91) = contactY2Z
        仕様後B(92) = contactZ2Z
        仕様後B(74) = spare74
        仕様後B(75) = spare75
        仕様後B(76) = spare76
        仕様後B(70) = spare70
        仕様後B(99) = leadAngle
        仕様後B(101) = cone1Z
        仕様後B(102) = contactX1
        仕様後B(103) = contactY1
        仕様後B(104) = contactZ1
        仕様後B(105) = spare105
        仕様後B(106) = spare106
        仕様後B(107) = spare107
        仕様後B(108) = half1F
        仕様後B(109) = half1B
        仕様後B(110) = width1Sum
        仕様後B(111) = add1
        仕様後B(112) = ded1
        仕様後B(113) = depth1
        仕様後B(115) = r1Ded
        仕様後B(116) = z1Add
        仕様後B(117) = r1Add
        仕様後B(118) = tanC1Z
        仕様後B(119) = angC1Up
        仕様後B(120) = add1F
        仕様後B(121) = ded1F
        仕様後B(122) = depth1F
        仕様後B(123) = add1B
        仕様後B(124) = ded1B
        仕様後B(125) = depth1B
        仕様後B(126) = pitch1R
        仕様後B(127) = r1F
        仕様後B(128) = r1B
        仕様後B(129) = z1F
        仕様後B(130) = z1B
        仕様後B(131) = z1FTip
        仕様後B(132) = r1FTip
        仕様後B(133) = z1BTip
        仕様後B(134) = r1BTip
        仕様後B(135) = z1BCham
        仕様後B(136) = z1FRoot
        仕様後B(137) = r1FRoot
        仕様後B(138) = z1BRoot
        仕様後B(139) = r1BRoot
        仕様後B(140) = z1FCham
        仕様後B(141) = cone1Off
        仕様後B(142) = cone1Apex
        仕様後B(143) = cone1ApexB
        仕様後B(144) = cone1Half
        仕様後B(145) = z1BTip
        仕様後B(146) = r1BTip
        仕様後B(147) = z1BCham
        仕様後B(148) = r1BCham
        仕様後B(149) = cone1ApexF
        仕様後B(150) = cone1Half
        仕様後B(151) = z1FTip
        仕様後B(152) = r1FTip
        仕様後B(153) = z1FCham
        仕様後B(154) = r1FCham
        仕様後B(155) = r1ChamEnd
        仕様後B(156) = r1ChamEnd
        仕様後B(157) = z1FCham
        仕様後B(158) = z1BCham
        仕様後B(159) = z1BCham
        仕様後B(160) = r1BCham
        仕様後B(161) = z1FCham
        仕様後B(162) = r1FCham
        仕様後B(204) = rel2X
        仕様後B(205) = rel2Y
        仕様後B(206) = rel2Z
        仕様後B(207) = cone2Z
        仕様後B(208) = contactX2
        仕様後B(209) = contactY2
        仕様後B(210) = contactZ2
        仕様後B(211) = contact2X
        仕様後B(212) = contact2Rot2
        仕様後B(213) = contact2Rot
        仕様後B(214) = half2F
        仕様後B(215) = half2B
        仕様後B(216) = width2Sum
        仕様後B(217) = add2
        仕様後B(218) = ded2
        仕様後B(219) = depth2
        仕様後B(220) = z2Ded
        仕様後B(221) = r2Ded
        仕様後B(222) = z2Add
        仕様後B(223) = r2Add
        仕様後B(224) = tanC2Z
        仕様後B(225) = angC2Up
        仕様後B(226) = add2F
        仕様後B(227) = ded2F
        仕様後B(228) = depth2F
        仕様後B(229) = add2B
        仕様後B(230) = ded2B
        仕様後B(231) = depth2B
        仕様後B(232) = pitch2R
        仕様後B(233) = r2F
        仕様後B(234) = r2B
        仕様後B(235) = z2F
        仕様後B(236) = z2B
        仕様後B(237) = z2FTip
        仕様後B(238) = r2FTip
        仕様後B(239) = z2BTip
        仕様後B(240) = r2BTip
        仕様後B(241) = z2BCham
        仕様後B(242) = z2FRoot
        仕様後B(243) = r2FRoot
        仕様後B(244) = z2BRoot
        仕様後B(245) = r2BRoot
        仕様後B(246) = z2FCham
        仕様後B(247) = cone2Off
        仕様後B(248) = cone2Apex
        仕様後B(249) = cone2ApexB
        仕様後B(250) = cone2Half
        仕様後B(251) = z2BTip
        仕様後B(252) = r2BTip
        仕様後B(253) = z2BCham
        仕様後B(254) = r2BCham
        仕様後B(255) = cone2ApexF
        仕様後B(256) = cone2Half
        仕様後B(257) = z2FTip
        仕様後B(258) = r2FTip
        仕様後B(259) = z2FCham
        仕様後B(260) = r2FCham
        仕様後B(261) = r2ChamEnd
        仕様後B(262) = r2ChamEnd
        仕様後B(263) = z2FCham
        仕様後B(264) = z2BCham
        仕様後B(265) = z2BCham
        仕様後B(266) = r2BCham
        仕様後B(267) = z2FCham
        仕様後B(268) = r2FCham
        ' A new array is built on every call, so callers may keep or change it without affecting
        ' later results.
        Return 仕様後B
    End Function

End Class
