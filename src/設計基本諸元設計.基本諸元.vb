' Gathers a gear pair's basic specifications from the form's text boxes and passes them on as a
' Double array with fixed slot numbers. 基本諸元 reads the inputs, turns degree entries into radians,
' applies sign changes chosen by radio buttons on the 設定歯車設定 form, and fills a 101-element array.
' GetRecalculatedSpecValues calls 基本諸元 and builds the same slot layout as seen from gear 2: it
' swaps the per-gear values and transforms the shared ones. 基本諸元表示 reads the text boxes again on
' its own, rounds each value to six decimals and writes a report into TextBox77. Button1 hands
' control to 基本諸元設計コントロール.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds gear 2's tooth count; 基本諸元 and 基本諸元表示 both read it as Z2.
    ''' </summary>
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the shaft angle in degrees; every reader converts it to radians before use.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the normal pressure angle in degrees, converted to radians before any use.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives the whole report from 基本諸元表示, which empties it before writing.
    ''' </summary>
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox

#Region "関数"

#Region "関数 基本諸元"
    ''' <summary>
    ''' Each text box value becomes a Double by implicit conversion, so an empty or non-numeric
    ''' entry throws before any array is built. Angles leave this function in radians, while
    ''' lengths, counts and coefficients pass through unchanged. GetRecalculatedSpecValues reads the
    ''' slot numbers used below by position, so the two must change together.
    ''' </summary>
    Public Function 基本諸元() As Double()
        '角度の変換に使用
        Dim pai As Double = 3.14159265358979

        Dim 軸角度 As Double
        Dim 歯直角圧力角 As Double
        Dim GearToothNumerZ1 As Double
        Dim GearToothNumerZ2 As Double
        Dim 歯直角モジュール As Double
        Dim 歯車１歯幅 As Double
        Dim 歯車２歯幅 As Double

        Dim 基本配列() As Double '基本諸元

        '〇軸角度
        軸角度 = Instance.TextBox1.Text '軸角度

        軸角度 = 軸角度 * (pai / 180d)

        '〇歯直角圧力角
        歯直角圧力角 = Instance.TextBox2.Text '歯直角圧力角
        歯直角圧力角 = 歯直角圧力角 * (pai / 180d)


        ' Tooth counts stay Double, so a fractional entry such as 20.5 passes through unrounded.
        GearToothNumerZ1 = Instance.TextBox3.Text '歯車１歯数
        GearToothNumerZ2 = Instance.TextBox19.Text '歯車２歯数

        '〇軸間距離
        Dim 軸間距離 As Double
        軸間距離 = Instance.TextBox4.Text '軸間距離

        '回転比
        Dim GearRatioI As Double
        GearRatioI = Instance.TextBox5.Text '回転比

        '〇基準面の傾き
        Dim BeforeベータP As Double
        ' This inclination has no input box and starts at zero; only the negation further down
        ' touches it, and negating zero still gives zero.
        BeforeベータP = 0 '基準面の傾きbefore△デフォルトは0
        Dim ベータP As Double
        ベータP = Instance.TextBox6.Text '基準面の傾きafter
        ベータP = ベータP * (pai / 180d)

        Dim BeforeベータP0 As Double
        ' This value and the one for ベータPz both start at zero degrees, so their radian values are
        ' zero too.
        BeforeベータP0 = 0 '影響係数初期値
        Dim ベータp0 As Double
        ベータp0 = BeforeベータP0 * (pai / 180d) '影響係数初期値

        Dim BeforeベータPz As Double
        BeforeベータPz = 0
        Dim ベータPz As Double
        ベータPz = BeforeベータPz * (pai / 180d)

        '〇基準点の位置
        Dim 基準点Ｘ位置 As Double
        基準点Ｘ位置 = Instance.TextBox7.Text

        '〇基準点の回転角
        Dim 歯車１歯車基準点基準円回転角θ As Double
        Dim 歯車２歯車基準点基準円回転角 As Double

        歯車１歯車基準点基準円回転角θ = 0d
        歯車２歯車基準点基準円回転角 = 0d

        歯直角モジュール = Instance.TextBox8.Text '歯直角モジュール
        歯車１歯幅 = Instance.TextBox11.Text '歯車１歯幅
        歯車２歯幅 = Instance.TextBox10.Text '歯車２歯幅

        Dim fm0 As Double
        Dim fm1 As Double
        Dim fm2 As Double
        Dim fm3 As Double

        ' Both gears get the module and 1.25 times the module; with m = 2 this gives fm0 = fm2 = 2
        ' and fm1 = fm3 = 2.5.
        fm0 = 歯直角モジュール
        fm1 = 1.25 * 歯直角モジュール

        fm2 = 歯直角モジュール
        fm3 = 1.25 * 歯直角モジュール

        ''バックラッシュの設定
        Dim Back_Lash_c_01 As Double
        Dim Back_Lash_c_02 As Double

        '転位係数
        Dim TenitiX1 As Double
        Dim TenitiX2 As Double

        '転位係数誤差
        Dim DeltaX1 As Double
        Dim DeltaX2 As Double

        '軸間距離誤差
        Dim Sa1SaX1 As Double
        Dim Sa2SaX2 As Double

        ' Backlash, shift coefficients and error amounts are stored as entered, with no unit
        ' conversion.
        Back_Lash_c_01 = Instance.TextBox9.Text '歯車１バックラッシュ量
        Back_Lash_c_02 = Instance.TextBox12.Text '歯車２バックラッシュ量
        TenitiX1 = Instance.TextBox16.Text '歯車１転位係数
        TenitiX2 = Instance.TextBox15.Text '歯車２転位係数
        DeltaX1 = Instance.TextBox14.Text '転位係数誤差1
        DeltaX2 = Instance.TextBox13.Text '転位係数誤差2
        Sa1SaX1 = Instance.TextBox18.Text '軸間距離誤差量1
        Sa2SaX2 = Instance.TextBox17.Text '軸間距離誤差量2

        ' Both values read here are multiplied by the same degree-to-radian factor as the angles
        ' above.
        Dim ミゾ径double1 As Double
        Dim ミゾ径double2 As Double

        ミゾ径double1 = Instance.TextBox46.Text
        ミゾ径double1 = ミゾ径double1 * (pai / 180d)

        Dim ミゾ径double2atokaradoudeha As Double
        ミゾ径double2atokaradoudeha = Instance.TextBox44.Text

        ミゾ径double2 = ミゾ径double2atokaradoudeha * (pai / 180d)


        ' With the sign k = −1 the formula reduces to π − α, so the pressure angle becomes its
        ' supplement: 20° turns into 160°, about 2.7925 rad. It runs after the degree conversion,
        ' so it works in radians.
        If 設定歯車設定.Instance.RadioButton35.Checked Then
            Dim 軸中心下向きマイナス As Double = -1
            歯直角圧力角 = (1 - 軸中心下向きマイナス) * pai / 2 + 軸中心下向きマイナス * 歯直角圧力角

        End If

        ' Negates the inclination terms and gear 2's rotation angle. All of them except ベータP are
        ' zero at this point, so only ベータP changes; 10° becomes −10°.
        If 設定歯車設定.Instance.RadioButton55.Checked Then
            BeforeベータP = -BeforeベータP
            ベータP = -ベータP
            ベータPz = -ベータPz
            歯車２歯車基準点基準円回転角 = -歯車２歯車基準点基準円回転角

        End If

        ' ReDim gives indices 0 to 100; only the slots set below are filled, and every other slot,
        ' including 42 and 44, stays 0.
        ReDim 基本配列(100)
        基本配列(1) = 軸角度 '軸角度
        基本配列(2) = 歯直角圧力角 '歯直角圧力角
        基本配列(3) = GearToothNumerZ1 '歯車１歯数
        基本配列(4) = GearToothNumerZ2 '歯車２歯数

        基本配列(11) = 軸間距離
        基本配列(12) = GearRatioI

        基本配列(13) = BeforeベータP
        基本配列(14) = ベータP
        基本配列(15) = ベータp0
        基本配列(16) = ベータPz
        基本配列(17) = 基準点Ｘ位置
        基本配列(18) = 歯車１歯車基準点基準円回転角θ
        基本配列(19) = 歯車２歯車基準点基準円回転角
        基本配列(20) = 歯直角モジュール

        基本配列(31) = 歯車１歯幅
        基本配列(32) = 歯車２歯幅

        基本配列(33) = fm0
        基本配列(34) = fm1
        基本配列(35) = fm2
        基本配列(36) = fm3
        基本配列(37) = Back_Lash_c_01
        基本配列(38) = Back_Lash_c_02

        基本配列(39) = TenitiX1
        基本配列(40) = TenitiX2

        基本配列(41) = DeltaX1
        基本配列(43) = DeltaX2

        '軸間距離誤差量No1
        '軸間距離誤差量No2
        基本配列(45) = Sa1SaX1
        基本配列(46) = Sa2SaX2

        基本配列(47) = ミゾ径double1
        基本配列(48) = ミゾ径double2

        ' Slots 1, 2, 14, 15, 16, 47 and 48 hold radians; the other filled slots hold the entered
        ' numbers or values derived from them.
        Return 基本配列

    End Function

#End Region

    ''' <summary>
    ''' Returns the same slot layout as 基本諸元, describing the pair from gear 2's side. Shared values
    ''' such as shaft angle, pressure angle, centre distance and module are kept, each per-gear pair
    ''' is exchanged, and the ratio, inclinations, reference-point position and rotation angles are
    ''' transformed. All input comes from 基本諸元, so its conversion errors and radio-button sign
    ''' changes carry over.
    ''' </summary>
    Public Function GetRecalculatedSpecValues() As Double()

        Dim pai As Double = 3.14159265358979
        ' The array returned by 基本諸元 replaces this one, so data21 ends up with that array's 101
        ' elements.
        Dim data21(60) As Double
        Dim data61() As Double

        '入力データ＝項目は同じ
        data21 = Instance.基本諸元()

        Dim 軸角度 As Double = data21(1) '軸角度
        Dim 歯直角圧力角 As Double = data21(2) '歯直角圧力角
        Dim 歯車１歯数 As Double = data21(3) '歯車１歯数Z1
        Dim 歯車２歯数 As Double = data21(4) '歯車２歯数Z2
        Dim 軸間距離 As Double = data21(11) '軸間距離
        Dim 回転比 As Double = data21(12) '回転比
        Dim BeforeベータP As Double = data21(13)
        Dim ベータP As Double = data21(14) '基準面の傾き
        Dim ベータp0 As Double = data21(15)
        Dim ベータPz As Double = data21(16)
        Dim 基準点Ｘ位置 As Double = data21(17) '基準点の位置
        Dim 歯車１基準点回転角 As Double = data21(18) '歯車１基準点基準円回転角
        Dim 歯車２基準点回転角 As Double = data21(19) '歯車２基準点基準円回転角
        Dim 歯直角モジュール As Double = data21(20) '歯直角モジュールm
        Dim 歯車１歯幅 As Double = data21(31)
        Dim 歯車２歯幅 As Double = data21(32)
        Dim fm0 As Double = data21(33)
        Dim fm1 As Double = data21(34)
        Dim fm2 As Double = data21(35)
        Dim fm3 As Double = data21(36)
        Dim Back_Lash_c_01 As Double = data21(37)
        Dim Back_Lash_c_02 As Double = data21(38)
        Dim TenitiX1 As Double = data21(39)
        Dim TenitiX2 As Double = data21(40)
        Dim DeltaX1 As Double = data21(41)
        Dim DeltaX2 As Double = data21(43)
        Dim Sa1SaX1 As Double = data21(45)
        Dim Sa2SaX2 As Double = data21(46)
        Dim ミゾ径double1 As Double = data21(47)
        Dim ミゾ径double2 As Double = data21(48)

        If 設定歯車設定.Instance.RadioButton55.Checked Then
            Dim 軸方向符号 As Double
            If 設定歯車設定.Instance.RadioButton36.Checked Then
                軸方向符号 = 1
            End If
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                軸方向符号 = -1
            End If
        End If

        '歯車２から見た諸元
        Dim 軸角度Ｂ As Double = 軸角度
        ' From here each value is rewritten with gear 2 as the first gear. Tooth counts, face
        ' widths, backlash, shift coefficients and their errors trade places between the two
        ' gears.
        Dim 歯直角圧力角Ｂ As Double = 歯直角圧力角
        Dim 歯車１歯数Ｂ As Double = 歯車２歯数
        Dim 歯車２歯数Ｂ As Double = 歯車１歯数
        Dim 軸間距離Ｂ As Double = 軸間距離
        ' The ratio is inverted, so i = 2 becomes 0.5; a ratio of 0 gives positive infinity under
        ' Double division rather than an exception.
        Dim 回転比Ｂ As Double = 1 / 回転比
        ' 基本諸元 always supplies zero here, so the result is zero whenever the denominator is
        ' nonzero.
        Dim BeforeベータPＢ As Double = BeforeベータP / (Math.Cos(軸角度) + Math.Sin(軸角度) * Math.Tan(ベータP))
        Dim ベータPＢ As Double
        ' Example: βP = 10° and Σ = 30° give 1 × 30 − 10 = 20°. βP = −10° gives −30 + 10 = −20°.
        ' βP = 0 takes the positive side, as the denominator above does: 30 − 0 = 30°.
        If ベータP = 0 And 軸角度 = 0 Then
            ベータPＢ = 0
        Else
            ベータPＢ = If(ベータP < 0, -軸角度, 軸角度) - ベータP
        End If
        Dim ベータp0Ｂ As Double = ベータp0
        ' The z inclination changes sign, though 基本諸元 supplies it as zero.
        Dim ベータPzＢ As Double = -ベータPz
        ' The reference point is measured from the other shaft: with a = 100 and XP = 30 the new
        ' position is 70.
        Dim 基準点Ｘ位置Ｂ As Double = -基準点Ｘ位置 + 軸間距離
        ' The two rotation angles are mixed through the sine and cosine of the shaft angle. At Σ =
        ' 90° the outputs are about (θ2, θ1); with the zero angles 基本諸元 supplies, both results are
        ' zero.
        Dim 歯車１基準点回転角Ｂ As Double = -歯車１基準点回転角 * Math.Cos(軸角度) + 歯車２基準点回転角 * Math.Sin(軸角度)
        Dim 歯車２基準点回転角Ｂ As Double = 歯車１基準点回転角 * Math.Sin(軸角度) + 歯車２基準点回転角 * Math.Cos(軸角度)
        Dim 歯直角モジュールＢ As Double = 歯直角モジュール
        Dim 歯車１歯幅Ｂ As Double = 歯車２歯幅
        Dim 歯車２歯幅Ｂ As Double = 歯車１歯幅
        ' The pairs (fm0, fm1) and (fm2, fm3) trade places, in line with the swap of the other
        ' per-gear values.
        Dim fm0Ｂ As Double = fm2
        Dim fm1Ｂ As Double = fm3
        Dim fm2Ｂ As Double = fm0
        Dim fm3Ｂ As Double = fm1
        Dim Back_Lash_c_01Ｂ As Double = Back_Lash_c_02
        Dim Back_Lash_c_02Ｂ As Double = Back_Lash_c_01
        Dim TenitiX1Ｂ As Double = TenitiX2
        Dim TenitiX2Ｂ As Double = TenitiX1
        Dim DeltaX1Ｂ As Double = DeltaX2
        Dim DeltaX2Ｂ As Double = DeltaX1
        Dim Sa1SaX1Ｂ As Double = Sa2SaX2
        Dim Sa2SaX2Ｂ As Double = Sa1SaX1
        ' Unlike the other per-gear values, the two groove values keep their slots and are not
        ' swapped.
        Dim ミゾ径double1Ｂ As Double = ミゾ径double1
        Dim ミゾ径double2Ｂ As Double = ミゾ径double2

        軸角度 = 軸角度Ｂ
        歯直角圧力角 = 歯直角圧力角Ｂ
        歯車１歯数 = 歯車１歯数Ｂ
        歯車２歯数 = 歯車２歯数Ｂ
        軸間距離 = 軸間距離Ｂ
        回転比 = 回転比Ｂ
        ' Copying the Ｂ values back into the original names lets the packing below use the same
        ' names and slots as 基本諸元.
        BeforeベータP = BeforeベータPＢ
        ベータP = ベータPＢ
        ベータp0 = ベータp0Ｂ
        ベータPz = ベータPzＢ
        基準点Ｘ位置 = 基準点Ｘ位置Ｂ
        歯車１基準点回転角 = 歯車１基準点回転角Ｂ
        歯車２基準点回転角 = 歯車２基準点回転角Ｂ
        歯直角モジュール = 歯直角モジュールＢ
        歯車１歯幅 = 歯車１歯幅Ｂ
        歯車２歯幅 = 歯車２歯幅Ｂ
        fm0 = fm0Ｂ
        fm1 = fm1Ｂ
        fm2 = fm2Ｂ
        fm3 = fm3Ｂ
        Back_Lash_c_01 = Back_Lash_c_01Ｂ
        Back_Lash_c_02 = Back_Lash_c_02Ｂ
        TenitiX1 = TenitiX1Ｂ
        TenitiX2 = TenitiX2Ｂ
        DeltaX1 = DeltaX1Ｂ
        DeltaX2 = DeltaX2Ｂ
        Sa1SaX1 = Sa1SaX1Ｂ
        Sa2SaX2 = Sa2SaX2Ｂ
        ミゾ径double1 = ミゾ径double1Ｂ
        ミゾ径double2 = ミゾ径double2Ｂ

        ' A new 101-element array is filled at the same indices as 基本諸元; unset slots, including 42
        ' and 44, are 0.
        data61 = New Double(100) {}
        data61(1) = 軸角度
        data61(2) = 歯直角圧力角
        data61(3) = 歯車１歯数
        data61(4) = 歯車２歯数
        data61(11) = 軸間距離
        data61(12) = 回転比
        data61(13) = BeforeベータP
        data61(14) = ベータP
        data61(15) = ベータp0
        data61(16) = ベータPz
        data61(17) = 基準点Ｘ位置
        data61(18) = 歯車１基準点回転角
        data61(19) = 歯車２基準点回転角
        data61(20) = 歯直角モジュール
        data61(31) = 歯車１歯幅
        data61(32) = 歯車２歯幅
        data61(33) = fm0
        data61(34) = fm1
        data61(35) = fm2
        data61(36) = fm3
        data61(37) = Back_Lash_c_01
        data61(38) = Back_Lash_c_02
        data61(39) = TenitiX1
        data61(40) = TenitiX2
        data61(41) = DeltaX1
        data61(43) = DeltaX2
        data61(45) = Sa1SaX1
        data61(46) = Sa2SaX2
        data61(47) = ミゾ径double1
        data61(48) = ミゾ径double2

        Return data61

    End Function

#End Region

#Region " 関数 値の表示"

    ''' <summary>
    ''' Does not call 基本諸元 but reads the text boxes itself, so the radio-button sign changes made
    ''' there do not appear in this report. Each value is rounded to six decimals by the same scale,
    ''' floor and compare steps, and the displayed ones are then appended to TextBox77.
    ''' </summary>
    Public Sub 基本諸元表示()
        Dim pai As Double = 3.14159265358979

        Dim 軸角度 As Double
        Dim θ As Double '軸角度
        Dim 歯直角圧力角 As Double
        Dim α As Double '歯直角圧力角
        Dim α1 As Double
        Dim αｎ As Double
        Dim 歯車１歯数 As Double
        Dim 歯車２歯数 As Double
        Dim 軸間距離 As Double
        Dim 回転比 As Double
        Dim BeforeベータP As Double
        Dim 基準面の傾き As Double
        Dim βP As Double '基準面の傾き
        Dim BeforeベータP0 As Double
        Dim ベータp0 As Double
        Dim BeforeベータPz As Double
        Dim ベータPz As Double
        Dim X1P As Double '基準点Ｘ位置
        Dim 歯車１歯車基準点基準円回転角θ As Double
        Dim 歯車２歯車基準点基準円回転角 As Double
        Dim 歯直角モジュール As Double
        Dim Mnn As Double '歯直角モジュールMn
        Dim 歯車１歯幅 As Double
        Dim b1 As Double '歯車１歯幅
        Dim 歯車２歯幅 As Double
        Dim b2 As Double '歯車２歯幅
        Dim fm0 As Double
        Dim fm1 As Double
        Dim fm2 As Double
        Dim fm3 As Double
        Dim c1 As Double 'バックラッシュ量　歯車１
        Dim c2 As Double 'バックラッシュ量　歯車２
        Dim b01 As Double
        Dim b02 As Double
        Dim バックラッシュ合計 As Double
        Dim 歯車１バックラッシュ量 As Double
        Dim 歯車２バックラッシュ量 As Double
        Dim TenitiX1 As Double
        Dim TenitiX2 As Double
        Dim x1 As Double '歯車１転位係数
        Dim x2 As Double '歯車２転位係数
        Dim 転位係数誤差1 As Double
        Dim 転位係数誤差2 As Double
        Dim 軸間距離誤差1 As Double
        Dim 軸間距離誤差2 As Double
        Dim Δx1 As Double
        Dim Δx2 As Double
        Dim Δa1 As Double
        Dim Δa2 As Double
        Dim 桁 As Double

        軸角度 = Instance.TextBox1.Text '軸角度
        θ = 軸角度 * (pai / 180d)
        歯直角圧力角 = Instance.TextBox2.Text '歯直角圧力角
        α = 歯直角圧力角 * (pai / 180d)
        歯車１歯数 = Instance.TextBox3.Text '歯車１歯数
        歯車２歯数 = Instance.TextBox19.Text '歯車２歯数
        軸間距離 = Instance.TextBox4.Text '軸間距離
        回転比 = Instance.TextBox5.Text '回転比
        ' These three have no input box and are fixed at zero, as in 基本諸元.
        BeforeベータP = 0
        基準面の傾き = Instance.TextBox6.Text
        βP = 基準面の傾き * (pai / 180d)
        BeforeベータP0 = 0
        ベータp0 = BeforeベータP0 * (pai / 180d)
        BeforeベータPz = 0
        ベータPz = BeforeベータPz * (pai / 180d)
        X1P = Instance.TextBox7.Text
        歯車１歯車基準点基準円回転角θ = 0d
        歯車２歯車基準点基準円回転角 = 0d
        歯直角モジュール = Instance.TextBox8.Text
        歯車１歯幅 = Instance.TextBox11.Text
        歯車２歯幅 = Instance.TextBox10.Text
        fm0 = 歯直角モジュール
        fm1 = 1.25 * 歯直角モジュール
        fm2 = 歯直角モジュール
        fm3 = 1.25 * 歯直角モジュール
        c1 = Instance.TextBox9.Text
        b01 = c1
        c2 = Instance.TextBox12.Text
        b02 = c2
        バックラッシュ合計 = c1 + c2
        TenitiX1 = Instance.TextBox16.Text
        TenitiX2 = Instance.TextBox15.Text
        転位係数誤差1 = Instance.TextBox14.Text
        転位係数誤差2 = Instance.TextBox13.Text
        軸間距離誤差1 = Instance.TextBox18.Text
        軸間距離誤差2 = Instance.TextBox17.Text

        '小数点以下6桁に丸める
        桁 = 1000000.0

        ' Every block below rounds the same way: multiply by 10^6, take Int (which floors,
        ' negatives included), and add one when the remainder is over 0.5. For example, 1.23456789
        ' gives 1234567.89, floors to 1234567, has remainder 0.89 and so ends as 1.234568.
        Dim 丸め値 As Double = 軸間距離
        丸め値 *= 桁
        Dim 丸め整数 As Double = Int(丸め値)
        ' The test is strictly greater than 0.5, so a remainder of exactly one half rounds down.
        ' For −1.2345678 the floor is −1234568, the remainder is 0.2, and the result is −1.234568.
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        軸間距離 = 丸め値

        軸角度 = θ * (180d / pai)
        丸め値 = 軸角度
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        軸角度 = 丸め値

        丸め値 = BeforeベータPz
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        BeforeベータPz = 丸め値

        丸め値 = 歯車１歯数
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        歯車１歯数 = 丸め値

        b1 = 歯車１歯幅
        丸め値 = b1
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        b1 = 丸め値

        丸め値 = 歯車２歯数
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        歯車２歯数 = 丸め値

        丸め値 = 回転比
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        回転比 = 丸め値

        丸め値 = BeforeベータP
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        BeforeベータP = 丸め値

        基準面の傾き = βP * (180d / pai)
        丸め値 = 基準面の傾き
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        基準面の傾き = 丸め値

        BeforeベータP0 = ベータp0 * (180d / pai)
        丸め値 = BeforeベータP0
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        BeforeベータP0 = 丸め値

        丸め値 = X1P
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        X1P = 丸め値

        丸め値 = 歯車１歯車基準点基準円回転角θ
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        歯車１歯車基準点基準円回転角θ = 丸め値

        丸め値 = 歯車２歯車基準点基準円回転角
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        歯車２歯車基準点基準円回転角 = 丸め値

        ' Mnn takes a copy of the module, so the rounded value is shown while 歯直角モジュール keeps its
        ' entered value.
        Mnn = 歯直角モジュール
        丸め値 = Mnn
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        Mnn = 丸め値

        α1 = α
        αｎ = α1 * (180d / pai)
        ' A pressure angle beyond 90° is shown as its supplement, using the absolute value: an
        ' entry of 110° shows as 70°, and so does −110°.
        If pai / 2 < Math.Abs(α1) Then
            αｎ = 180 - Math.Abs(αｎ)
        End If
        丸め値 = αｎ
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        αｎ = 丸め値

        b2 = 歯車２歯幅
        丸め値 = b2
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        b2 = 丸め値

        丸め値 = fm0
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        fm0 = 丸め値

        丸め値 = fm1
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        fm1 = 丸め値

        丸め値 = fm2
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        fm2 = 丸め値

        丸め値 = fm3
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        fm3 = 丸め値

        丸め値 = b01
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        b01 = 丸め値

        丸め値 = b02
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        b02 = 丸め値

        丸め値 = バックラッシュ合計
        丸め値 *= 桁
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then
            丸め整数 += 1
        End If
        丸め値 = 丸め整数 / 桁
        バックラッシュ合計 = 丸め値

        ' Emptying the box first stops each call from adding to the previous report.
        Instance.TextBox77.Text = ""
        Instance.TextBox77.Text &= vbCrLf & "  ━━━━━━━━━━━━━━━━━━"
        Instance.TextBox77.Text &= vbCrLf & "　  【基本諸元】　"
        Instance.TextBox77.Text &= vbCrLf & "  ━━━━━━━━━━━━━━━━━━"
        Instance.TextBox77.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf
        ' The header states that lengths are in mm and angles in degrees; each number is joined
        ' with &, so it appears in the usual Double-to-String form.
        Instance.TextBox77.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & 軸角度
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & αｎ
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車１歯数    　　　Z1  =  " & 歯車１歯数
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & 軸間距離
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車２歯数    　　  Z2  =  " & 歯車２歯数
        Instance.TextBox77.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & 回転比
        Instance.TextBox77.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & 基準面の傾き
        Instance.TextBox77.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & X1P
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & Mnn
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車１歯幅    　　　b1  =  " & b1
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車２歯幅    　　　b2  =  " & b2

        歯車１バックラッシュ量 = Instance.TextBox9.Text
        歯車２バックラッシュ量 = Instance.TextBox12.Text
        ' The backlash lines read the text boxes again instead of using the rounded b01 and b02,
        ' so these two values are shown unrounded.
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車１バックラッシュ量    c01  =  " & 歯車１バックラッシュ量
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車２バックラッシュ量    c02  =  " & 歯車２バックラッシュ量
        Instance.TextBox77.Text &= vbCrLf

        ' The shift coefficients, and the error amounts read below, are also taken straight from
        ' the text boxes and shown unrounded.
        x1 = Instance.TextBox16.Text
        x2 = Instance.TextBox15.Text
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車１転位係数    x1  =  " & x1
        Instance.TextBox77.Text &= vbCrLf & "　　　　歯車２転位係数    x2  =  " & x2

        Δx1 = Instance.TextBox14.Text
        Δx2 = Instance.TextBox13.Text
        Δa1 = Instance.TextBox18.Text
        Δa2 = Instance.TextBox17.Text
        Instance.TextBox77.Text &= vbCrLf & "　　　　転位係数誤差1    Δx1  =  " & Δx1
        Instance.TextBox77.Text &= vbCrLf & "　　　　転位係数誤差2    Δx2  = " & Δx2
        Instance.TextBox77.Text &= vbCrLf & "　　　　軸間距離誤差量1    Δａ1  =  " & Δa1
        Instance.TextBox77.Text &= vbCrLf & "　　　　軸間距離誤差量2    Δａ2  =  " & Δa2
        Instance.TextBox77.Text &= vbCrLf

    End Sub
#End Region

#Region "サブルーチン"


#Region " ボタン1"
    ''' <summary>
    ''' The handler only passes the click on to 基本諸元設計コントロール on Instance.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Instance.基本諸元設計コントロール()
    End Sub

#End Region

#End Region

End Class
