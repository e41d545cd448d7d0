''' <summary>
''' The prime number factorization (PNF) of a total. The factors come in ascending order, each as
''' often as it divides, separated by " x ": 376 gives "2 x 2 x 2 x 47" and a prime such as 373
''' gives "373". A number below 2 has no prime factors and gives the number itself, so 0 gives "0".
''' </summary>
Public Class Factors
    Private mstrFactors As String

    Public Sub New(ByVal plngNumber As Long)
        Dim lngRest As Long
        Dim lngDivisor As Long

        If plngNumber < 2 Then
            mstrFactors = CStr(plngNumber)
            Exit Sub
        End If

        ' Trial division up to the square root of what is left. Whatever remains above 1 is
        ' itself a prime, larger than every factor before it.
        lngRest = plngNumber
        lngDivisor = 2
        Do While lngDivisor * lngDivisor <= lngRest
            If lngRest Mod lngDivisor = 0 Then
                AddFactor(lngDivisor)
                lngRest = lngRest \ lngDivisor
            Else
                lngDivisor = lngDivisor + 1
            End If
        Loop
        If lngRest > 1 Then
            AddFactor(lngRest)
        End If
    End Sub

    Private Sub AddFactor(ByVal plngFactor As Long)
        If mstrFactors = "" Then
            mstrFactors = CStr(plngFactor)
        Else
            mstrFactors = mstrFactors & " x " & plngFactor
        End If
    End Sub

    Public ReadOnly Property FactorsString() As String
        Get
            Return mstrFactors
        End Get
    End Property
End Class
