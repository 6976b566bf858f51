' Converts colors between RGB and the CMYK, HSV and YCrCb models, and holds module-wide state that
' the rest of the program reads and writes directly, plus small string and distance helpers. A
' ColorData value passes through the conversion functions by value. Each function reads the source
' fields, writes only its target fields and returns the modified copy, so callers chain
' conversions by assigning each result back. RGBtoCMYK uses GetMin for the black component, and
' HSVtoRGB reverses what RGBtoHSV produces.
Imports System.Math
Module CommonModule
#Region "共通変数"
    ''' <summary>
    ''' One value carries all four color models at once; Dim inside a Structure declares public
    ''' fields. The ranges the converters use are RGB 0 to 255, CMYK 0 to 100, H 0 to 359, S and V 0
    ''' to 100, and Yc, Cr and Cb 0 to 255.
    ''' </summary>
    Public Structure ColorData
        'RGB
        Dim R As Integer
        Dim G As Integer
        Dim B As Integer

        'CMYK
        Dim C As Integer
        Dim M As Integer
        Dim Y As Integer
        Dim K As Integer

        'HSV
        Dim H As Integer
        Dim S As Integer
        Dim V As Integer

        'YcCbCr
        Dim Yc As Integer
        Dim Cr As Integer
        Dim Cb As Integer
    End Structure

    Public Picked As ColorData          '最後に選択されたカラー

    Public NoOfSaved As Integer         'セーブされた色の数
    Public SavedIndex As Integer        '現在表示している色のインデックス


    Public White As ColorData = New ColorData

    Public Triangle As Integer
    Public biasR As Integer
    Public biasG As Integer
    Public biasB As Integer
    Public MaxR As Integer
    Public MinR As Integer
    Public MaxG As Integer
    Public MinG As Integer
    Public MaxB As Integer
    Public MinB As Integer
    Public biasBright As Integer
    Public ColorMode As String
    Public LengthR As Integer
    Public LengthG As Integer
    Public LengthB As Integer
    Public PointR As System.Drawing.Point
    Public PointG As System.Drawing.Point
    Public PointB As System.Drawing.Point
    Public Edge As MinMax
    Public PrevBiasR As Integer
    Public PrevBiasG As Integer
    Public PrevBiasB As Integer
    Public PrevBright As Integer
    Public RedChanged As Boolean
    Public GreenChanged As Boolean
    Public BlueChanged As Boolean
    Public HueChanged As Boolean
    Public SatChanged As Boolean
    Public BrightChanged As Boolean

    ''' <summary>
    ''' The upper bound is 11, so this array holds 12 colors at indices 0 to 11.
    ''' </summary>
    Public Saved(11) As ColorData     '保存された色（'Sub To_Clicked)


#End Region

    ''' <summary>
    ''' Returns the text before the first occurrence of cd, or the whole string when cd is absent;
    ''' for example, "ab,cd" with "," gives "ab".
    ''' </summary>
    Public Function GetFirstAhead(ByVal str As String, ByVal cd As Char) As String
        ' In VB a Nothing string compares equal to "", so Nothing also takes the branch that
        ' returns "".
        If str <> "" Then
            Dim N As Integer = InStr(str, cd)
            If N > 0 Then
                GetFirstAhead = Left(str, N - 1)
            Else
                GetFirstAhead = str
            End If
        Else
            GetFirstAhead = ""
        End If
    End Function

    ''' <summary>
    ''' Returns the text after the first occurrence of cd, or "" when cd is absent; for example,
    ''' "ab,cd,e" with "," gives "cd,e".
    ''' </summary>
    Public Function GetFirstFollow(ByVal str As String, ByVal cd As Char) As String
        If str <> "" Then
            Dim N As Integer = InStr(str, cd)
            If N > 0 Then
                GetFirstFollow = Right(str, Len(str) - N)
            Else
                GetFirstFollow = ""
            End If
        Else
            GetFirstFollow = ""
        End If
    End Function


#Region "カラーの変換（RGB）"
    Public Structure MinMax
        Dim Min As Integer
        Dim Max As Integer
    End Structure

    'RGB->CMYK
    Public Function RGBtoCMYK(ByVal ColorVal As ColorData) As ColorData
        Dim R As Double = ColorVal.R / 255
        Dim G As Double = ColorVal.G / 255
        Dim B As Double = ColorVal.B / 255
        Dim C As Double
        Dim M As Double
        Dim Y As Double
        Dim K As Double
        Dim Mini As Double


        ' K is the smallest of the inverted channels, taken through GetMin; pure black gives K =
        ' 1.
        Mini = GetMin(1 - R, 1 - G, 1 - B)

        ' Only black makes 1 - K zero, and that case sets C, M and Y to 0 rather than dividing by
        ' zero.
        If (1 - Mini) <> 0 Then
            C = (1 - R - Mini) / (1 - Mini)
            M = (1 - G - Mini) / (1 - Mini)
            Y = (1 - B - Mini) / (1 - Mini)
        Else
            C = 0
            M = 0
            Y = 0
        End If
        K = Mini

        '0-100に戻す
        ColorVal.C = CInt(Int(C * 100))
        ColorVal.M = CInt(Int(M * 100))
        ColorVal.Y = CInt(Int(Y * 100))
        ColorVal.K = CInt(Int(K * 100))

        RGBtoCMYK = ColorVal
        Exit Function
    End Function

    'RGB->HSV
    Public Function RGBtoHSV(ByVal ColorVal As ColorData) As ColorData
        Dim MaxIndex As Integer
        ' Both locals are Integer, and the local Min hides Math.Min, which is why the calls below
        ' spell out System.Math.Min.
        Dim Max, Min As Integer

        '最大値の設定
        If ColorVal.R > ColorVal.G Then
            If ColorVal.R > ColorVal.B Then
                '赤が最大の場合
                MaxIndex = 1
                Max = ColorVal.R
                Min = System.Math.Min(ColorVal.G, ColorVal.B)
            Else
                If ColorVal.B > ColorVal.G Then
                    '青が最大の場合
                    MaxIndex = 3
                    Max = ColorVal.B
                    Min = System.Math.Min(ColorVal.R, ColorVal.G)
                Else
                    '緑が最大の場合
                    MaxIndex = 2
                    Max = ColorVal.G
                    Min = System.Math.Min(ColorVal.R, ColorVal.B)
                End If
            End If
        Else
            If ColorVal.G > ColorVal.B Then
                '緑が最大
                MaxIndex = 2
                Max = ColorVal.G
                Min = System.Math.Min(ColorVal.R, ColorVal.B)
            Else
                '青が最大
                MaxIndex = 3
                Max = ColorVal.B
                Min = System.Math.Min(ColorVal.R, ColorVal.G)
            End If

        End If

        'ハイライト/シャドウ部（最大値と最小値が等しい場合、Hue不定とするように）
        If Max > Min Then
            Select Case MaxIndex
                Case 1
                    '赤が最大の場合
                    ColorVal.H = CInt((60 * (ColorVal.G - ColorVal.B) / (Max - Min)) + 0)
                Case 2
                    'R’G’B’のうちG’が最大の時
                    ColorVal.H = CInt((60 * (ColorVal.B - ColorVal.R) / (Max - Min)) + 120)
                Case 3
                    'R’G’B’のうちB’が最大の時
                    ColorVal.H = CInt((60 * (ColorVal.R - ColorVal.G) / (Max - Min)) + 240)
            End Select
        Else
            ColorVal.H = 0
        End If

        '負の場合は360をたす
        If ColorVal.H < 0 Then
            ColorVal.H = ColorVal.H + 360
        End If

        '彩度(0-100)
        If Max > 0 Then
            ' For example, (255,128,0) gives S = 100 and V = CInt(100) = 100, and a gray with Max
            ' equal to Min gives S = 0.
            ColorVal.S = CInt((Max - Min) / Max * 100)
        Else
            ColorVal.S = 0
        End If

        '明度(0-100)
        ColorVal.V = CInt(Max / 255 * 100)

        RGBtoHSV = ColorVal
        Exit Function
    End Function

    'RGB->YCrCb
    Public Function RGBtoYCrCb(ByVal ColorVal As ColorData) As ColorData
        ' [Type] chooses which coefficient set below fills Yc, Cr and Cb; with the value set here,
        ' case 1 runs.
        Dim [Type] As Integer = 1

        Select Case [Type]

            Case 1
                'Rec.601(LinearRGB)
                ColorVal.Yc = CInt(0.298912 * ColorVal.R + 0.586611 * ColorVal.G + 0.114477 * ColorVal.B)
                ColorVal.Cr = CInt(0.5 * ColorVal.R - 0.418358 * ColorVal.G - 0.081642 * ColorVal.B + 128)
                ColorVal.Cb = CInt(-0.168777 * ColorVal.R - 0.331223 * ColorVal.G + 0.5 * ColorVal.B + 128)

            Case 2
                'Rec.601(NTSCRGB)
                ColorVal.Yc = CInt(0.257 * ColorVal.R + 0.504 * ColorVal.G + 0.098 * ColorVal.B + 16)
                ColorVal.Cr = CInt(0.439 * ColorVal.R - 0.368 * ColorVal.G - 0.071 * ColorVal.B + 128)
                ColorVal.Cb = CInt(-0.148 * ColorVal.R - 0.291 * ColorVal.G + 0.439 * ColorVal.B + 128)

            Case 3
                'Rec.709
                ColorVal.Yc = CInt((0.2126 * ColorVal.R + 0.7152 * ColorVal.G + 0.0722 * ColorVal.B) * 219 / 255 + 16)
                ColorVal.Cr = CInt((0.5 * ColorVal.R - 0.4542 * ColorVal.G - 0.0458 * ColorVal.B) * 224 / 255 + 128)
                ColorVal.Cb = CInt((-0.1146 * ColorVal.R - 0.3854 * ColorVal.G + 0.5 * ColorVal.B) * 224 / 255 + 128)

            Case 4
                ColorVal.Yc = CInt(0.298912 * ColorVal.R + 0.586611 * ColorVal.G + 0.114477 * ColorVal.B * ColorVal.B)
                ColorVal.Cr = CInt((0.5 * ColorVal.R - 0.418358 * ColorVal.G - 0.081642 * ColorVal.B))
                ColorVal.Cb = CInt((-0.168777 * ColorVal.R - 0.331223 * ColorVal.G + 0.5 * ColorVal.B))


        End Select

        '丸め込み
        If ColorVal.Yc < 0 Then ColorVal.Yc = 0
        ' Rounding can take a value just past 0..255 (pure blue gives Cb 256), so it is clamped here.
        If ColorVal.Yc > 255 Then ColorVal.Yc = 255

        ' Pure red also rounds past the range here, since Cr = 127.5 + 128 = 255.5 becomes 256
        ' before this clamp.
        If ColorVal.Cr < 0 Then ColorVal.Cr = 0
        If ColorVal.Cr > 255 Then ColorVal.Cr = 255

        If ColorVal.Cb < 0 Then ColorVal.Cb = 0
        If ColorVal.Cb > 255 Then ColorVal.Cb = 255


        RGBtoYCrCb = ColorVal
        Exit Function
    End Function


#End Region

#Region "カラーの変換（HSV)"


    'HSV->RGB
    Public Function HSVtoRGB(ByVal ColorVal As ColorData) As ColorData
        Dim H As Double = ColorVal.H
        Dim S As Double = ColorVal.S / 100 '(0～100)
        Dim V As Double = ColorVal.V / 100 '(0～100)
        Dim R As Double
        Dim G As Double
        Dim B As Double
        Dim I As Double
        Dim F As Double
        Dim P As Double
        Dim Q As Double
        Dim T As Double

        '彩度を検査
        If S <= 0 Then
            R = V
            G = V
            B = V
        Else
            I = Int(Floor(H / 60))
            F = H / 60 - I
            P = V * (1 - S)
            Q = V * (1 - F * S)
            T = V * (1 - (1 - F) * S)

            ' For example, H = 30, S = 100 and V = 100 give I = 0 and F = 0.5, so P = 0 and T =
            ' 0.5, which yields R = 1, G = 0.5 and B = 0.
            Select Case I
                Case 0
                    R = V
                    G = T
                    B = P
                Case 1
                    R = Q
                    G = V
                    B = P
                Case 2
                    R = P
                    G = V
                    B = T
                Case 3
                    R = P
                    G = Q
                    B = V
                Case 4
                    R = T
                    G = P
                    B = V
                Case 5
                    R = V
                    G = P
                    B = Q
            End Select
        End If

        '0-255に変換
        ColorVal.R = CInt(R * 255)
        ColorVal.G = CInt(G * 255)
        ColorVal.B = CInt(B * 255)

        Return ColorVal
    End Function
#End Region

#Region "補助関数"
    '最小色の判定
    Public Function GetMin(ByVal arg1 As Double, ByVal arg2 As Double, ByVal arg3 As Double) As Double
        ' Finds the minimum of three values. When arg1 and arg2 agree to three decimals, arg1 is
        ' treated as the smaller and compared with arg3; otherwise arg2 is.
        Dim Ans As Double = Min(arg1, arg2)
        If Round(Abs(Ans - arg1), 3) = 0 Then
            GetMin = Min(arg1, arg3)
        Else
            GetMin = Min(arg2, arg3)
        End If

    End Function
    '距離（マウスとターゲット）
    Public Function GetLength(ByVal x As Integer, ByVal y As Integer, ByVal p As System.Drawing.Point) As Integer
        ' Gives the Euclidean distance, truncated by Int; for example, (0,0) to (3,4) gives 5, and
        ' (0,0) to (1,1) gives 1.
        GetLength = CInt(Int(Sqrt((Pow(p.X - x, 2) + Pow(p.Y - y, 2)))))
    End Function


#End Region

End Module
