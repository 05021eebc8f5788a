''' <summary>
''' Stand-in for the licence key derivation that Form3.counttrial compares with the stored value.
''' The real derivation is not part of this source, and this build makes no key: every call
''' refuses, so the licence check can never pass through it.
''' </summary>
Public Class KeyGenerator
    Public Function GenerateKey(ByVal serial As Long) As Long
        Throw New NotSupportedException("This build makes no licence key.")
    End Function
End Class
