' Solves a triangle on a Windows form from one of three input patterns: three sides, two sides
' with the included angle, or two angles with the included side. It shows all sides, the angles in
' degrees, the area, the circumradius and the inradius. The Calculate click reads every box into
' the class-level fields, fills in the missing sides and angles for the checked pattern, then
' calls Express, which derives the attributes and writes everything back. Radio buttons either
' relabel the boxes or switch which boxes are editable, and Reset zeroes them all.
Imports System.Math
Public Class Triangulo
    ''' <summary>
    ''' These belong to angle A and are shared between the click handler and Express, so every
    ''' calculation branch sets sinA before Express runs.
    ''' </summary>
    Dim sinA, cosA As Double                         '角度
    Dim sA, sB, sC As Double                        '辺の長さ

    Dim aA, aB, aC As Double                        '内角
    Dim Area, gR, nr As Double                      '三角形の属性 順に面積，外接円半径，内接円半径
    ''' <summary>
    ''' Example: CRad(180) gives PI, and CDeg(PI) gives 180.
    ''' </summary>
    Function CRad(ByVal Deg) As Double             '度数-ラジアン変換
        CRad = Deg * PI / 180
    End Function
    Function CDeg(ByVal Rad) As Double              'ラジアン-度数変換
        CDeg = Rad * 180 / PI
    End Function
    ''' <summary>
    ''' Writing 0 means a later Val read of any box yields 0.
    ''' </summary>
    Sub Reset()                                     '値全クリア，フォーカス移動
        txtSideA.Text = 0                               '辺の長さ
        txtSideB.Text = 0
        txtSideC.Text = 0

        txtAngleA.Text = 0                              '角度
        txtAngleB.Text = 0
        txtAngleC.Text = 0

        txtArea.Text = 0                                '各種三角形の属性
        txtCircumcircle.Text = 0
        txtIncircle.Text = 0

        txtSideA.Focus()
    End Sub
    Sub Express()                                   '更新

        '三角形の属性計算
        Area = sB * sC * sinA / 2                           '面積
        ' Area is half of b times c times sinA, and the inradius is twice the area over the
        ' perimeter. The circumradius follows from the law of sines. Example: sides 3, 4, 5 with
        ' sinA 0.6 give area 6, inradius 12/12 = 1 and circumradius 3/1.2 = 2.5.
        nr = 2 * Area / (sA + sB + sC)                      '内接円半径
        gR = sA / (2 * sinA)                                '外接円半径

        '表示
        txtSideA.Text = sA                                'A
        txtSideB.Text = sB                                'B
        txtSideC.Text = sC                                'C

        txtAngleA.Text = aA
        txtAngleB.Text = aB
        txtAngleC.Text = aC

        txtArea.Text = Area
        txtCircumcircle.Text = gR
        txtIncircle.Text = nr

    End Sub

    Private Sub optABC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optABC.CheckedChanged
        ' Only the captions change. The calculation still treats the first side box as a and the
        ' first angle box as A, so the same triangle is shown under rotated letters.
        lblSideA.Text = "a" : lblSideB.Text = "b" : lblSideC.Text = "c"
        lblAngleA.Text = "∠A" : lblAngleB.Text = "∠B" : lblAngleC.Text = "∠C"
    End Sub

    Private Sub optBCA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBCA.CheckedChanged
        lblSideA.Text = "b" : lblSideB.Text = "c" : lblSideC.Text = "a"
        lblAngleA.Text = "∠B" : lblAngleB.Text = "∠C" : lblAngleC.Text = "∠A"
    End Sub

    Private Sub optCAB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCAB.CheckedChanged
        lblSideA.Text = "c" : lblSideB.Text = "a" : lblSideC.Text = "b"
        lblAngleA.Text = "∠C" : lblAngleB.Text = "∠A" : lblAngleC.Text = "∠B"
    End Sub

    Private Sub optSSS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSSS.CheckedChanged
        txtSideA.ReadOnly = False                        '辺から角に計算
        txtSideB.ReadOnly = False
        txtSideC.ReadOnly = False

        txtAngleA.ReadOnly = True
        txtAngleB.ReadOnly = True
        txtAngleC.ReadOnly = True
    End Sub

    Private Sub optSAS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSAS.CheckedChanged
        ' b, c and the included angle A are typed in, and a, B and C are computed.
        txtAngleA.ReadOnly = False                      '辺から角に計算
        txtSideB.ReadOnly = False
        txtSideC.ReadOnly = False

        txtSideA.ReadOnly = True
        txtAngleB.ReadOnly = True
        txtAngleC.ReadOnly = True
    End Sub

    Private Sub optASA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optASA.CheckedChanged
        ' Side a and its two adjacent angles B and C are typed in, and the rest is computed.
        txtSideA.ReadOnly = False
        txtAngleB.ReadOnly = False
        txtAngleC.ReadOnly = False

        txtAngleA.ReadOnly = True
        txtSideB.ReadOnly = True
        txtSideC.ReadOnly = True
    End Sub

    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click

        '文字列を数値に変換
        sA = Val(txtSideA.Text) : sB = Val(txtSideB.Text) : sC = Val(txtSideC.Text)
        aA = Val(txtAngleA.Text) : aB = Val(txtAngleB.Text) : aC = Val(txtAngleC.Text)

        If optSSS.Checked = True Then
            'title:SSS 三辺型三角形
            cosA = (sB ^ 2 + sC ^ 2 - sA ^ 2) / (2 * sB * sC)           'cosA計算
            aA = CDeg(Acos(cosA))                                       'Rad-Degree変換
            sinA = Sqrt(1 - cosA ^ 2)                                   'sinA計算
            ' B uses the cosine rule rather than arcsine, because arcsine cannot tell an obtuse
            ' angle from its acute supplement.
            aB = CDeg(Acos((sA ^ 2 + sC ^ 2 - sB ^ 2) / (2 * sA * sC))) '余弦定理でBも求める（鈍角対応）
            aC = 180 - (aA + aB)                                        '三角形の内角の和=180°
            Express()
        ElseIf optSAS.Checked = True Then         'title:SAS 二辺夾角型三角形
            sinA = Sin(CRad(aA))                                        'sinは常に+
            ' Sin drops the sign of the cosine, so the sign is restored from whether A exceeds
            ' 90°. Example: A = 90, b = 3, c = 4 give cosA = 0, a = 5, B ≈ 36.87° and C ≈ 53.13°.
            Select Case aA
                Case Is <= 90                                           'cosA計算
                    cosA = Sqrt(1 - sinA ^ 2)                           '0°<A≦90° cosA>0
                Case Is > 90
                    cosA = -Sqrt(1 - sinA ^ 2)                          '90°<A≦180° cosA<0
            End Select
            sA = Sqrt(sB ^ 2 + sC ^ 2 - 2 * sB * sC * cosA)
            aB = CDeg(Acos((sA ^ 2 + sC ^ 2 - sB ^ 2) / (2 * sA * sC))) '余弦定理でBを求める（鈍角対応）
            aC = 180 - (aA + aB)
            Express()
        ElseIf optASA.Checked = True Then         'title:ASA 二角夾辺型三角形
            'aA=180°-(aB+aC) (三角形の内角の和は180°)
            aA = 180 - (aB + aC)
            sinA = Sin(CRad(aA))
            'b=a(sinB/sinA) , c=a(sinC/sinA)
            '各辺は正弦定理より求める
            sB = (sA * Sin(CRad(aB))) / sinA
            sC = (sA * Sin(CRad(aC))) / sinA
            Express()
        End If
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        Reset()
    End Sub

    Private Sub リセットRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles リセットRToolStripMenuItem.Click
        Reset()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once instead of closing the form normally.
    ''' </summary>
    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        End
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        ' Shows an information box with the program's name, author and creation date.
        MsgBox("ソフト名：Triangulo v1.0.0.1" + vbCrLf + "製作者：dalralia" + vbCrLf + "製作日：H19.7.27", MsgBoxStyle.Information, "バージョン情報")
    End Sub
End Class
