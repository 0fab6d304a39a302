' Numeric helpers for the form: degree and radian conversion, a clamped double-to-integer
' conversion, one-decimal text formatting with a dot separator, and thin wrappers over the
' System.Math trig functions.
Partial Public Class Projiciranje
    Inherits System.Windows.Forms.Form

    Public Shared Function DegToRad(ByVal deg As Double) As Double
        Return deg * (Math.PI / 180.0)
    End Function

    Public Shared Function RadToDeg(ByVal rad As Double) As Double
        Return rad * (180 / Math.PI)
    End Function

    Public Shared Function ToInt(ByVal d As Double) As Integer
        Dim i As Integer
        Try
            i = Convert.ToInt32(d)
            ' Integer.MaxValue / 10 is the Double 214748364.7, so any result of 214748365 or more
            ' is clamped to 214748365. An overflow in Convert.ToInt32 falls to the Catch, which
            ' picks the bound by sign, and NaN gets the negative bound.
            If i > Integer.MaxValue / 10 Then i = 214748365
            If i < Integer.MinValue / 10 Then i = -214748365
        Catch ex As Exception
            If d > 0 Then i = 214748365 Else i = -214748365
        End Try
        Return i
    End Function

    Public Function OblikujDouble(ByVal d As Double) As String
        ' ToString follows the current culture, so a comma decimal separator becomes a dot, e.g.
        ' 3,14159 gives "3.1".
        Return Math.Round(d, 1).ToString.Replace(",", ".")
    End Function


    ''' <summary>
    ''' The parameter has no declared type, so it is Object and is converted to Double when Math.Sin
    ''' is called.
    ''' </summary>
    Public Shared Function Sinus(ByVal k) As Double
        Return Math.Sin(k)
    End Function
    Public Shared Function Kosinus(ByVal k) As Double
        Return Math.Cos(k)
    End Function
    Public Shared Function ArkusSinus(ByVal k) As Double
        Return Math.Asin(k)
    End Function
    Public Shared Function ArkusKosinus(ByVal k) As Double
        Return Math.Acos(k)
    End Function
    Public Shared Function ArkusTangens(ByVal k) As Double
        Return Math.Atan(k)
    End Function


End Class
