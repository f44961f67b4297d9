' Holds the shared state and numeric helpers of a hydraulic calculation program, with most
' variables kept as module-level globals that the forms and these functions read and overwrite.
' RhF solves a circular-section flow equation by Newton iteration. Arrondi and Arrondmm round
' sizes up to multiples of 5. Monta picks a region's coefficient row from Aff1 and copies it into
' globals and form text boxes, and the Fn helpers return minima and maxima.
Option Compare Text
Imports System.Math
Imports System.String
Module General
    Public Affaire As String

    Public version As String = "Ver.13 (2020)"

    ''' <summary>
    ''' Declarations without As are Object, so later arithmetic and comparisons on them bind at run
    ''' time. Each call of RhF overwrites X0 through XR and Rh.
    ''' </summary>
    Public Rh
    Public Resj
    Public X
    Public X0
    Public Eps
    Public FX0
    Public FX
    Public DF
    Public XR
    Public Chiffre
    Public Resultat

    Public j As Integer
    Public Emod

    Public Unite
    Public ChoixUnite = 0
    Public DebitBassin = 0
    Public DebitBrut = 0


    Public Caract(30) As String
    Public Casformule As Integer = 1


    Public sep() As String

    Public PeriodF
    Public aF
    Public bF
    Public Kk
    Public Uu
    Public Vv
    Public Ww
    Public Coef

    Public Periode
    Public ChoixRegion

    Public Tc
    Public Cr
    Public Intensite
    Public Surface
    Public Mallongement
    Public Qminfluence
    Public Lecoulement

    Public PicFormuleTC As Image

    Public Hmax
    Public Tpo
    Public SA
    Public DebitFuite
    Public SurfActive
    Public VolumeRetenu
    Public LongMax As Integer
    Public VertMax As Integer
    Public SurfBasretenue

    Public SelectAide As Integer = 1
    Public ChoixIndice As Integer = 0
    Public Passage = False
    Public VisuAideFuite As Integer = 0

    Public Const N = 30

    ''' <summary>
    ''' Aff1 holds semicolon-separated rows indexed by region then row, and NbTotPeriode gives each
    ''' region's last row index, both read by Monta.
    ''' </summary>
    Public Aff1(22, 22) As Object
    Public Aff2(22, 22) As Object
    Public Aff3(22, 22) As Object
    Public Aff4(22, 22) As Object

    Public NbTotPeriode(22) As Object
    Public RegionT(22) As Object
    ''' <summary>
    ''' Finds the angle θ where (θ - sin θ)^(5/3) / θ^(2/3) / (2π) equals Rq, starting at θ = 3 and
    ''' using a forward difference of step Eps as the derivative.
    ''' </summary>
    Function RhF(Rq)
        X0 = 3 : Eps = 0.00001
        X = X0 + Eps
        FX0 = ((X0 - Sin(X0)) ^ (5.0 / 3) / X0 ^ (2.0 / 3)) * 0.5 / Math.PI - Rq
        FX = ((X - Sin(X)) ^ (5.0 / 3) / X ^ (2.0 / 3)) * 0.5 / Math.PI - Rq
        DF = (FX - FX0) / Eps
        XR = X0 - FX0 / DF
        ' Stops once a Newton step moves θ by 1e-6 or less; nothing caps the number of iterations.
        While Abs(XR - X0) > 0.000001
            X0 = XR : X = X0 + Eps
            FX0 = ((X0 - Sin(X0)) ^ (5.0 / 3) / X0 ^ (2.0 / 3)) * 0.5 / Math.PI - Rq
            FX = ((X - Sin(X)) ^ (5.0 / 3) / X ^ (2.0 / 3)) * 0.5 / Math.PI - Rq
            DF = (FX - FX0) / Eps
            XR = X0 - FX0 / DF
        End While
        ' Gives the depth-to-diameter ratio of a circular segment with central angle θ: Rq = 1
        ' gives θ = 2π and a ratio of 1.
        Rh = 0.5 * (1 - Cos(XR / 2))
        Return (Rh)
    End Function
    Function Arrondi(Diammini)
        ' CInt rounds half to even, so 12.5 gives 2.5, which becomes 2 and then 10, and the next
        ' line raises that to 15.
        Chiffre = CInt(Diammini / 5)
        Resultat = Chiffre * 5
        ' Result is the multiple of 5 at or above the input: 212 gives 215, 208 gives 210.
        If Diammini > Resultat Then Resultat = Resultat + 5
        ' Only inputs above -5 and up to 0 end at zero.
        If Resultat = 0 Then MsgBox("Attention Valeur Arrondie = Null = 0 !!!")
        Return (Resultat)
    End Function
    Function Arrondmm(Lgm)
        ' Same steps as Arrondi, including the zero warning, which still returns 0.
        Chiffre = CInt(Lgm / 5)
        Resultat = Chiffre * 5
        ' Result is the multiple of 5 at or above the input: 212 gives 215, 208 gives 210.
        If Lgm > Resultat Then Resultat = Resultat + 5
        If Resultat = 0 Then MsgBox("Attention Valeur Arrondie = Null = 0 !!!")
        Return (Resultat)
    End Function
    ''' <summary>
    ''' Reads rows 0 to An of the region and keeps the last row read. Fields 1 to 7 are aF, bF, K,
    ''' U, V, W and Coef, and Val turns text it cannot parse into 0.
    ''' </summary>
    Function Monta(ChoixRegion, An)
        Dim Ligne As String
        Dim chaine As String
        Dim Nl As Integer
        ' j is the module-wide counter and keeps the index of the row where the loop stopped.
        Nl = NbTotPeriode(ChoixRegion) : j = 0
        While j <= Nl
            Ligne = Aff1(ChoixRegion, j)
            sep = Strings.Split(Ligne, ";")
            ' A short row stops at the failing field and leaves its coefficients at zero and its
            ' boxes empty, not at the values of an earlier row.
            Try
                chaine = sep(1) : Dim chaine2 As String = sep(2)
                PeriodF = sep(0) : aF = Val(sep(1)) : bF = Val(sep(2))
                Kk = Val(sep(3)) : Uu = Val(sep(4)) : Vv = Val(sep(5)) : Ww = Val(sep(6))
                Coef = Val(sep(7))
                ChoixPeriode.TextaF.Text = chaine
                ChoixPeriode.TextbF.Text = chaine2
            Catch ex As Exception
                aF = 0 : bF = 0 : Kk = 0 : Uu = 0 : Vv = 0 : Ww = 0 : Coef = 0
                ChoixPeriode.TextaF.Text = "" : ChoixPeriode.TextbF.Text = ""
            End Try

            ' If An is above Nl, the loop ends after row Nl and that row's values are used.
            If An = j Then Exit While Else j += 1
        End While
        ' Str puts a leading space before non-negative numbers.
        MenuHydro.TextAMontana.Text = Str(aF)
        MenuHydro.TextBMontana.Text = Str(bF)
        MenuHydro.TxtMontaK.Text = Str(Kk)
        MenuHydro.TxtMontaU.Text = Str(Uu)
        MenuHydro.TxtMontaV.Text = Str(Vv)
        MenuHydro.TxtMontaW.Text = Str(Ww)
        Return (aF)
    End Function
    ''' <summary>
    ''' Values compare at run time, and under Option Compare Text strings compare without regard to
    ''' case. On a tie, z is returned.
    ''' </summary>
    Function Fnmax3(ByVal x, ByVal y, ByVal z)
        Dim max As Object
        If x >= y Then max = x Else max = y
        If z >= max Then max = z
        Return (max)
    End Function
    Function Fnmax2(x, ByVal y)
        Dim max As Object
        If x >= y Then max = x Else max = y
        Return (max)
    End Function
    Function Fnmin2(ByVal x, ByVal y)
        Dim min As Object
        If x >= y Then min = y Else min = x
        Return (min)
    End Function
    ''' <summary>
    ''' When z equals the smaller of x and y, z is returned.
    ''' </summary>
    Function Fnmin3(ByVal x, ByVal y, ByVal z)
        Dim min As Object
        If x >= y Then min = y Else min = x
        If min >= z Then min = z

        Return (min)
    End Function

End Module
