' Numeric helpers: floor, signed roots, quadratic and cubic solvers, determinants, GCD, LCM and
' prime factors. The solvers return nothing; they write their results into the public fields
' delta, x1, x2, x3 and Nghiem, which the caller reads after the call. The Double-based GCD, LCM
' and factor routines work on integer parts and share module-level Decimal scratch variables, so a
' nested call overwrites its caller's values.
Imports DevExpress
Imports System.Numerics

Module modMath
    Public delta, x1, x2, x3 As Double
    Public Nghiem As String
    Public kBac3 As Double ' Bien cho giai phuong trinh bac 3 (su dung luong giac )
    Public WebsiteAddress As String = "http://www.product-home.example/"
    ''' <summary>
    ''' Returns the floor: Math.Round gives the nearest integer, with ties going to even, and one is
    ''' subtracted when that lies above Number, so 2.7 → 3 → 2 and -2.3 → -2 → -3.
    ''' </summary>
    Public Function RoundDown(ByVal Number As Double) As Double
        If Number - Math.Round(Number) < 0 Then
            Return Math.Round(Number) - 1
        Else
            Return Math.Round(Number)
        End If
    End Function
    ''' <summary>
    ''' Keeps the sign for negative input so odd roots of negatives are real: CanBacN(-8, 3) =
    ''' -(8^(1/3)) = -2.
    ''' </summary>
    Public Function CanBacN(ByVal Number As Double, ByVal n As Double)
        If Number >= 0 Then
            Return Number ^ (1 / n)
        Else
            Return -((-Number) ^ (1 / n))
        End If
    End Function
    Public Function CheckInt(ByVal Number As Double) As Boolean
        If Number - Math.Round(Number) = 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Presets x1 and x2 to 1 and Nghiem to empty, so a non-empty Nghiem means there is no numeric
    ''' answer; a = 0 falls back to -c/b. Example a=1, b=-3, c=2: delta = 1, x1 = 2, x2 = 1.
    ''' </summary>
    Public Sub SolvingQdEquation(ByVal a As Double, ByVal b As Double, ByVal c As Double)
        x1 = 1
        x2 = 1
        Nghiem = ""
        delta = b * b - 4 * a * c
        If a = 0 Then
            If b = 0 And c <> 0 Then Nghiem = "This equation has no real root" Else If b = 0 Then Nghiem = "x is a member of R" Else x1 = -c / b
        Else
            If delta < 0 Then
                Nghiem = "This equation has no real root"
            ElseIf delta = 0 Then
                x1 = -b / (2 * a)
            Else
                x1 = (-b + Math.Sqrt(delta)) / (2 * a)
                x2 = (-b - Math.Sqrt(delta)) / (2 * a)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses delta = b²-3ac and kBac3 = (9abc-2b³-27a²d)/(2√|delta|³). Every branch divides by 3a,
    ''' so a must be nonzero; x2 and x3 are written only in the three-root branch.
    ''' </summary>
    Public Sub SolvingThEquation(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double)
        delta = b ^ 2 - 3 * a * c

        If delta = 0 Then
            ' For (x-1)³ (a=1, b=-3, c=3, d=-1) the cube root is of 0, so x1 = 1.
            x1 = (-b + CanBacN(b ^ 3 - 27 * (a ^ 2) * d, 3)) / (3 * a)
        Else
            kBac3 = (9 * a * b * c - 2 * b ^ 3 - 27 * a ^ 2 * d) / (2 * Math.Sqrt(Math.Abs(delta ^ 3)))
            If delta < 0 Then
                x1 = ((Math.Sqrt(-delta)) / (3 * a)) * (CanBacN(kBac3 + Math.Sqrt(kBac3 ^ 2 + 1), 3) - CanBacN(Math.Sqrt(kBac3 ^ 2 + 1) - kBac3, 3)) - b / (3 * a)
            Else
                If Math.Abs(kBac3) > 1 Then
                    x1 = (Math.Sqrt(delta) * Math.Abs(kBac3)) * (CanBacN(Math.Abs(kBac3) + Math.Sqrt(kBac3 ^ 2 - 1), 3) + CanBacN(Math.Abs(kBac3) - Math.Sqrt(kBac3 ^ 2 - 1), 3)) / (3 * a * kBac3) - b / (3 * a)
                Else
                    ' Acos is defined here because |kBac3| ≤ 1. For x³-6x²+11x-6: delta = 3, kBac3
                    ' = 0, angle π/6, giving x1 = 3, x2 = 2, x3 = 1.
                    x1 = ((2 * Math.Sqrt(Math.Abs(delta))) * Math.Cos((Math.Acos(kBac3) / 3)) - b) / (3 * a)
                    x2 = ((2 * Math.Sqrt(Math.Abs(delta))) * Math.Cos((Math.Acos(kBac3) / 3) - (2 * Math.PI / 3)) - b) / (3 * a)
                    x3 = ((2 * Math.Sqrt(Math.Abs(delta))) * Math.Cos((Math.Acos(kBac3) / 3) + (2 * Math.PI / 3)) - b) / (3 * a)
                End If
            End If
        End If
    End Sub
    'ĐỊNH THỨC A,B   |A B|
    '                |C D|
    Public Function DinhThuc2(ByVal a1 As Double, ByVal b1 As Double, ByVal a2 As Double, ByVal b2 As Double) As Double
        Return a1 * b2 - a2 * b1
    End Function
    'ĐỊNH THỨC A, B, C     | a1 b1 c1|
    '                      | a2 b2 c2|
    '                      | a3 b3 c3|
    Public Function DinhThuc3(ByVal a1 As Double, ByVal b1 As Double, ByVal c1 As Double, ByVal a2 As Double, ByVal b2 As Double, ByVal c2 As Double, ByVal a3 As Double, ByVal b3 As Double, ByVal c3 As Double) As Double
        ' Sarrus expansion with rows (a1 b1 c1), (a2 b2 c2), (a3 b3 c3).
        Return a1 * b2 * c3 + b1 * c2 * a3 + c1 * a2 * b3 - c1 * b2 * a3 - b1 * a2 * c3 - a1 * c2 * b3
    End Function
    Dim i, int1, int2, int3 As Decimal
    'Bằng vòng lặp
    Public Function UCLN(ByVal a As Double, ByVal b As Double) As Double
        ' When one side is zero the other is returned, so UCLN(0, 0) = 0.
        int1 = RoundDown(Math.Abs(a))
        int2 = RoundDown(Math.Abs(b))
        If int1 = 0 Then Return int2
        If int2 = 0 Then Return int1
        If int1 <> int2 Then
            ' Euclid by subtraction: 12, 18 → 12, 6 → 6, 6 → 6; if both inputs are negative and
            ' differ, the result is negated.
            While int1 <> int2
                If int1 < int2 Then
                    int2 = int2 - int1
                Else
                    int1 = int1 - int2
                End If
            End While
            If a < 0 And b < 0 Then
                Return -int1
            Else
                Return int1
            End If
        Else
            Return int1
        End If
    End Function

    'UCLN bằng BigInteger
    Public Function UCLNBig(ByVal a1 As BigInteger, ByVal b1 As BigInteger) As BigInteger
        Return BigInteger.GreatestCommonDivisor(a1, b1)
    End Function
    Public Function UCLNBIG3(ByVal a1 As BigInteger, ByVal b1 As BigInteger, ByVal c1 As BigInteger) As BigInteger
        Return BigInteger.GreatestCommonDivisor(a1, BigInteger.GreatestCommonDivisor(b1, c1))
    End Function
    Public Function UCLN3(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        int1 = RoundDown(Math.Abs(a))
        int2 = RoundDown(Math.Abs(b))
        int3 = RoundDown(Math.Abs(c))
        Return UCLN(int1, UCLN(int2, int3))
    End Function
    Public Function BCNN(ByVal a As Double, ByVal b As Double) As Double
        int1 = RoundDown(Math.Abs(a))
        int2 = RoundDown(Math.Abs(b))
        ' int1 * int2 is evaluated before UCLN reassigns both fields; 4, 6 → 24 / 2 = 12.
        Return int1 * int2 / UCLN(int1, int2)
    End Function

    Public Function BCNN3(ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double
        int1 = RoundDown(Math.Abs(a))
        int2 = RoundDown(Math.Abs(b))
        int3 = RoundDown(Math.Abs(c))
        Return BCNN(int1, BCNN(int2, int3))
    End Function
    Dim thuaso As String
    Public Function ThuaSoNguyenTo(ByVal Number As Decimal) As String
        thuaso = ""
        int1 = Number
        i = 2
        ' Each factor is divided out as often as it divides, and i advances only when it no longer
        ' does, so 12 gives "2×2×3"; inputs below 2 give "". DoEvents keeps the window responding.
        While i <= int1
            If int1 Mod i = 0 Then
                If thuaso = "" Then
                    int1 = int1 / i
                    thuaso = thuaso & i
                Else
                    int1 = int1 / i
                    thuaso = thuaso & "×" & i
                End If
            Else
                i = i + 1
                Application.DoEvents()
            End If
        End While
        Return thuaso
    End Function

    'BCNN bằng BigInteger
    Public Function BCNNBIG(ByVal a1 As BigInteger, ByVal b1 As BigInteger) As BigInteger
        ' Takes the sign of a1 * b1; two zeros make the divisor zero.
        Return a1 * b1 / UCLNBig(a1, b1)
    End Function
    Public Function BCNNBIG3(ByVal a1 As BigInteger, ByVal b1 As BigInteger, ByVal c1 As BigInteger) As BigInteger
        Return BCNNBIG(a1, BCNNBIG(c1, b1))
    End Function
End Module
