''' <summary>
''' Holds program-wide state as public module fields: the coordinates of A and B, the intermediate
''' terms and courses that Form3 computes and draws, and the conversion factor a.
''' </summary>
Module Module1
    Public R As Integer = 6369
    Public zr1 As Single
    Public zr2 As Single
    Public zr3 As Single
    Public zr4 As Single
    Public zr5 As Single
    Public zr6 As Single
    Public xA, xB, yA, yB, zA, zB, xxA, yyA, zzA As Single
    Public LaengeA, LaengeB, BreiteA, BreiteB As Single
    Public xx(370) As Single
    Public yy(370) As Single
    Public zz(370) As Single
    Public Breitgrad(370) As Int16
    Public Lambda, LambdaD0, LambdaD, LambdaDiff As Integer
    Public Phi, Phi0, PhiD0, PhiD, PhiDiff As Single
    Public RD0, RD, RR As Single
    Public LL As Single
    Public i, k As Integer
    ''' <summary>
    ''' Degrees times a gives radians; radians divided by a gives degrees.
    ''' </summary>
    Public a As Single = Math.PI / 180.0#
    Public Alpha(360) As Single
    Public breite(360) As Single
    Public laenge(360) As Single
    Public u, v, w, s, alpha1, beta1 As Single
End Module
