Module Procedures
    Public Function VerifLic(ByVal NomUtili As String, ByVal ValeurCode As String) As Boolean
        Dim A As Double(), B As Integer(), C As String
        ReDim A(3), B(5)
        If NomUtili.Length < 5 Then Return False
        B(1) = Asc(Mid(NomUtili, 1, 1))
        B(2) = Asc(Mid(NomUtili, 2, 1))
        B(3) = Asc(Mid(NomUtili, 3, 1))
        B(4) = Asc(Mid(NomUtili, 4, 1))
        B(5) = Asc(Mid(NomUtili, 5, 1))
        A(1) = (B(1) + B(5)) * 4 - 3
        A(2) = A(1) + B(5) * 3
        A(3) = (A(2) + B(3) + B(4)) * 2
        C = A(1) & "-" & A(2) & "-" & A(3)
        If ValeurCode = C Then
            Return True
        Else
            Return False
        End If
    End Function
End Module
