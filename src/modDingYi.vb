''' <summary>
''' Holds program-wide constants (pi as 3.14, g as 9.8) and public shared variables, all Double
''' except the String DJxuanze; unset Doubles read as 0.
''' </summary>
Module modDingYi
    Public Const pi As Double = 3.14
    Public Const g As Double = 9.8
    Public Qm, L, Lz, D, h1, h2, S, Sm, d50, Cv, Cw, Gm, Z, η, εB, V, H As Double
    Public Gs, Qs, Qw, Gw As Double
    Public VL, FL As Double
    Public HJB, HST, Hm, Hr As Double
    Public nrpm, nrpm2 As Double
    Public Pa As Double
    Public ZhiJing, ZhiJing2 As Double
    Public ns As Double
    Public DJXS As Double   '电机系数
    Public ZhouPa As Double
    Public DJPa As Double
    Public DJxuanze As String
    Public InputPa As Double
End Module
