''' <summary>
''' Holds a complex number as two doubles, with arithmetic operators, polar helpers and text output.
''' Operators, conjugate, round and sqrt return new values, while setting real or imaginary changes
''' a value in place. Division is built from conjugate and multiplication, and sqrt from phi and
''' radial, which read the two parts.
''' </summary>
Public Class Complex

    ''' <summary>
    ''' Backing storage for real and imaginary; the operators and round read these directly.
    ''' </summary>
    Private Property r As Double
    Private Property i As Double

    Public Property real As Double
        Get
            Return r
        End Get
        Set(value As Double)
            r = value
        End Set
    End Property

    Public Property imaginary As Double
        Get
            Return i
        End Get
        Set(value As Double)
            i = value
        End Set
    End Property

    ''' <summary>
    ''' round = -1 skips rounding; twoLines = True puts the sign of the imaginary part on a new line.
    ''' Example: (3, -2) gives "3-2i", (0, 1) gives "i".
    ''' </summary>
    Public Function display(Optional ByVal round As Integer = 2, Optional ByVal twoLines As Boolean = False)
        Dim reslt As String = ""
        Dim str(3) As String
        Dim i%, RI#, II#


        str(0) = ""
        str(1) = ""
        str(2) = ""
        str(3) = ""


        If (round <> -1) Then
            RI = Math.Round(Me.real, round)
            II = Math.Round(Me.imaginary, round)
        Else
            RI = Me.real
            II = Me.imaginary
        End If


        ' A zero real part is left out, so (0, 2) gives "2i".
        If (RI <> 0) Then str(0) = CStr(RI)


        If (II <> 0) Then
            ' A plus sign goes only between a nonzero real part and a positive imaginary part,
            ' because a negative value already prints its own minus.
            If (II > 0 And RI <> 0 And twoLines = True) Then
                str(1) = vbCrLf & "+"
            ElseIf (II > 0 And RI <> 0) Then
                str(1) = "+"
            End If
            If (twoLines = True And II < 0) Then
                str(2) = vbCrLf & CStr(II)
            Else
                str(2) = CStr(II)
            End If
            str(3) = "i"
        End If

        ' A coefficient of 1 or -1 is dropped and only its sign is kept, so (2, -1) gives "2-i".
        If (Math.Abs(II) = 1) Then
            str(2) = ""
            If (II = 1 And RI = 0) Then
                str(1) = ""
            ElseIf (II = -1) Then
                str(1) = "-"
                If (twoLines = True) Then str(1) = vbCrLf & "-"
            End If
        End If


        While i < 4
            reslt = reslt & str(i)
            i = i + 1
        End While

        If (reslt = "") Then reslt = "0"

        reslt = reslt.Replace("/", ".")

        Return reslt
    End Function

    Public Function phi() As Double
        ' Atan gives an angle between -pi/2 and pi/2. With a real part of 0 the ratio is infinite
        ' and the angle is ±pi/2, or NaN when both parts are 0.
        Return Math.Atan(Me.imaginary / Me.real)
    End Function

    Public Function radial() As Double
        Dim r#
        ' The length is a part divided by the cosine or sine of phi. For (3, 4), phi = atan(4/3)
        ' and its cosine is 0.6, so the length is 5. For (0, -3), the sine is -1, so the length is
        ' 3.
        If (Me.real <> 0) Then
            r = Me.real / Math.Cos(Me.phi)
        Else
            r = Me.imaginary / Math.Sin(Me.phi)
        End If
        Return r
    End Function

    ''' <summary>
    ''' Converts a length and an angle to real and imaginary parts; this value itself is not read.
    ''' </summary>
    Function rec(ByVal ra As Double, ByVal ph As Double) As Complex
        Return New Complex(ra * Math.Cos(ph), ra * Math.Sin(ph))
    End Function

    Public Function sqrt() As Complex
        ' sqrt(z) = i*sqrt(-z), so a negative real part is flipped first, in a copy z that leaves
        ' this value as it was, and the root is turned by i. Example: -4 gives ra = 2, ph = 0,
        ' result 2i.
        Dim n As New Complex(0, 0), sign As Boolean = False, z As New Complex(Me.real, Me.imaginary)
        If Me.real < 0 Then
            z.real = z.real * -1
            z.imaginary = z.imaginary * -1
            sign = True
        ElseIf Me = n Then
            Return n
        End If
        Dim ph#, ra#
        ph = z.phi / 2
        ra = Math.Sqrt(z.radial)
        If (sign) Then
            n.imaginary = ra * Math.Cos(ph)
            n.real = -1 * ra * Math.Sin(ph)
        Else
            n.real = ra * Math.Cos(ph)
            n.imaginary = ra * Math.Sin(ph)
        End If
        Return n
    End Function

    Public Function conjugate() As Complex
        Return New Complex(Me.real, Me.imaginary * -1)
    End Function

    Function round(Optional ByVal rnd As Integer = 2) As Complex
        Return New Complex(Math.Round(r, rnd), Math.Round(i, rnd))
    End Function

    Sub New(ByVal r As Double, ByVal i As Double)
        Me.real = r
        Me.imaginary = i
    End Sub

    Public Shared Operator +(ByVal x As Complex, ByVal y As Complex) As Complex
        Dim r As Double, i As Double
        r = x.r + y.r
        i = x.i + y.i
        Return New Complex(r, i)
    End Operator

    Public Shared Operator -(ByVal x As Complex, ByVal y As Complex) As Complex
        Dim r As Double, i As Double
        r = x.r - y.r
        i = x.i - y.i
        Return New Complex(r, i)
    End Operator

    Public Shared Operator *(ByVal x As Complex, ByVal y As Complex) As Complex
        Dim r As Double, i As Double
        i = x.r * y.i + x.i * y.r
        r = x.r * y.r - (x.i * y.i)
        Return New Complex(r, i)
    End Operator

    Public Shared Operator /(ByVal x As Complex, ByVal y As Complex) As Complex
        Dim res As New Complex(0, 0), mod2 As Double
        Dim zbar As Complex
        zbar = y.conjugate
        ' y times its conjugate is its squared length, a real number. Example: (1, 0) / (0, 2)
        ' gives zbar (0, -2), mod2 4, res (0.25, 0), then (0, -0.5). A zero y makes mod2 0, so the
        ' parts become infinite or NaN.
        mod2 = (y * zbar).real
        res.real = x.real / mod2
        res.imaginary = x.imaginary / mod2
        res *= zbar
        Return res
    End Operator

    Public Shared Operator =(ByVal x As Complex, ByVal y As Complex) As Boolean
        ' The parts are compared exactly, so values that differ only by rounding error count as
        ' unequal.
        If x.real = y.real And x.imaginary = y.imaginary Then Return True
        Return False
    End Operator

    Public Shared Operator <>(ByVal x As Complex, ByVal y As Complex) As Boolean
        If x = y Then Return False
        Return True
    End Operator

    Public Shared Operator ^(ByVal x As Complex, ByVal y As Integer) As Complex
        ' Repeated multiplication from 1; an exponent of 0 or less skips the loop and gives 1.
        ' Example: (0, 1) ^ 2 goes 1, i, -1.
        Dim z As New Complex(1, 0)
        For i As Integer = 1 To y
            z *= x
        Next
        Return z
    End Operator
End Class
