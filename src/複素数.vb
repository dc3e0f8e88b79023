''' <summary>
''' Complex arithmetic on separate Single real and imaginary parts. ImPRO and ImPROj give the real
''' and imaginary parts of (a+jb)(c+jD), and ImDIV and ImDIVj those of (a+jb)/(c+jD), with c and D
''' not both zero. ImARG adds 1.0E-20 so that a = 0 does not divide by zero. For negative a it
''' shifts Math.Atan by Pi, up when b ≥ 0 and down when b &lt; 0. CBLB_Int swaps a Short's two
''' bytes, turning &amp;H0102 into &amp;H0201.
''' </summary>
Module 複素数
    Function ImPRO(ByRef a As Single, ByRef b As Single, ByRef c As Single, ByRef D As Single) As Single
        ImPRO = a * c - b * D
        '    複素数乗算における実数部 ab は複素数
    End Function
    Function ImPROj(ByRef a As Single, ByRef b As Single, ByRef c As Single, ByRef D As Single) As Single
        ImPROj = a * D + b * c
    End Function
    Function ImDIV(ByRef a As Single, ByRef b As Single, ByRef c As Single, ByRef D As Single) As Single
        '   複素数除算における実数部 b/a は複素数
        ImDIV = (a * c + b * D) / (c ^ 2 + D ^ 2)
    End Function
    Function ImDIVj(ByRef a As Single, ByRef b As Single, ByRef c As Single, ByRef D As Single) As Single
        ImDIVj = (b * c - a * D) / (c ^ 2 + D ^ 2)
    End Function
    Function ImARG(ByRef a As Single, ByRef b As Single) As Single
        ImARG = Math.Atan(b / (a + 1.0E-20)) - CShort(a < 0) * Pi * (CShort(b < 0) * 2 + 1)
    End Function
    Function ImAtn(ByRef b As Single, ByRef a As Single) As Single
        ImAtn = Math.Atan(b / (a + 1.0E-20)) - CShort(a < 0) * Pi
    End Function
    Function CBLB_Int(ByVal Dt As Short) As Short
        Dim St_Pib As String
        St_Pib = Right("000" & Hex(Dt), 4)   ' String
        CBLB_Int = Val("&H" & Right(St_Pib, 2) + Left(St_Pib, 2))
    End Function
    Public Structure Hed
        <VBFixedString(12)> Dim Dt As String     ' &h00-0b  12 Bytes
    End Structure
End Module
