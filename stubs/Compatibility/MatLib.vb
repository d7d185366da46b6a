' Stand-in for the MatLib matrix helper that the state estimation calls: the three operations it
' uses on Double(,) matrices.
Public Module MatLib

    Public Function Transpose(ByVal A(,) As Double) As Double(,)
        Dim T(A.GetUpperBound(1), A.GetUpperBound(0)) As Double
        For i As Integer = 0 To A.GetUpperBound(0)
            For j As Integer = 0 To A.GetUpperBound(1)
                T(j, i) = A(i, j)
            Next
        Next
        Return T
    End Function

    Public Function Multiply(ByVal A(,) As Double, ByVal B(,) As Double) As Double(,)
        If A.GetLength(1) <> B.GetLength(0) Then Throw New ArgumentException("Matrix sizes do not match.")
        Dim P(A.GetUpperBound(0), B.GetUpperBound(1)) As Double
        For i As Integer = 0 To A.GetUpperBound(0)
            For j As Integer = 0 To B.GetUpperBound(1)
                For k As Integer = 0 To A.GetUpperBound(1)
                    P(i, j) += A(i, k) * B(k, j)
                Next
            Next
        Next
        Return P
    End Function

    ''' <summary>Gauss-Jordan elimination with partial pivoting on a square matrix.</summary>
    Public Function Inv(ByVal A(,) As Double) As Double(,)
        Dim n As Integer = A.GetLength(0)
        If A.GetLength(1) <> n Then Throw New ArgumentException("Only a square matrix has an inverse.")
        Dim M(n - 1, n - 1), I(n - 1, n - 1) As Double
        For r As Integer = 0 To n - 1
            For c As Integer = 0 To n - 1
                M(r, c) = A(r, c)
            Next
            I(r, r) = 1
        Next
        For c As Integer = 0 To n - 1
            Dim p As Integer = c
            For r As Integer = c + 1 To n - 1
                If Math.Abs(M(r, c)) > Math.Abs(M(p, c)) Then p = r
            Next
            If M(p, c) = 0 Then Throw New ArithmeticException("The matrix is singular.")
            If p <> c Then
                For k As Integer = 0 To n - 1
                    Dim t As Double = M(c, k) : M(c, k) = M(p, k) : M(p, k) = t
                    t = I(c, k) : I(c, k) = I(p, k) : I(p, k) = t
                Next
            End If
            Dim d As Double = M(c, c)
            For k As Integer = 0 To n - 1
                M(c, k) /= d
                I(c, k) /= d
            Next
            For r As Integer = 0 To n - 1
                If r <> c AndAlso M(r, c) <> 0 Then
                    Dim f As Double = M(r, c)
                    For k As Integer = 0 To n - 1
                        M(r, k) -= f * M(c, k)
                        I(r, k) -= f * I(c, k)
                    Next
                End If
            Next
        Next
        Return I
    End Function

End Module
