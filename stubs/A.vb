' Stand-in for the string table that the published build hides its strings in. It decodes
' nothing and holds no text: each call gives a placeholder made from the offset alone ("#565").
' What needs the real strings (the stored-address and company-name queries, saving the address,
' the on-screen keyboard's CallByName, the parameterless constructors' connections) cannot work.
Namespace A
    Public Class cd188035d643df823d8061b07a78f90de
        Public Shared Function cb12915521fa73a8e06a79dd9cbd913ee(ByVal offset As Integer) As String
            Return "#" & offset
        End Function
    End Class
End Namespace
