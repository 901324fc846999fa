''' <summary>
''' A form with no controls of its own. It reads design and display settings through the Instance
''' members of other forms and calls their drawing methods.
''' </summary>
Public Class 解析歯面基準

    ''' <summary>
    ''' Returns the folder of the entry assembly, or an empty string when GetEntryAssembly returns
    ''' Nothing.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        ' The entry assembly is the one whose entry point started the process, not necessarily the
        ' one holding this class. The folder returned is therefore the launching executable's
        ' folder, even when this code is built into a library. GetEntryAssembly can return
        ' Nothing, for example when the process was started from unmanaged code, and the check
        ' below handles that case.
        Dim myAssembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetEntryAssembly()

        'ExeのPathを返す
        If myAssembly Is Nothing Then
            ' In that case callers get an empty string rather than Nothing. String operations on
            ' the result will not throw, but a caller that needs a real folder must test for the
            ' empty result itself.
            Return ""
        End If

        ' Location holds the full path of the assembly file. GetDirectoryName drops the file name
        ' and the separator before it, so a file at <folder>\app.exe yields <folder> with no
        ' trailing backslash. Joining a file name to the result therefore needs Path.Combine or an
        ' explicit separator.
        Return System.IO.Path.GetDirectoryName(myAssembly.Location)

    End Function
    ''' <summary>
    ''' Runs each drawing routine twice, once with RadioButton50 checked and once with RadioButton44
    ''' checked. The entry states are captured first because the passes overwrite them. 歯面基準 runs
    ''' for both states before 歯面基準Ｂ starts, so both gear 1 passes come before both gear 2
    ''' passes.
    ''' </summary>
    Sub 歯面基準コントロール()
        ' Local flag, set to 1 only when RadioButton50 is checked on entry and otherwise left at
        ' the Double default of 0. It is unrelated to the variable of the same name inside 歯面基準,
        ' which is filled from 表示設定(31).
        Dim ファイル読込 As Double
        ' Local flag that records RadioButton44 on entry in the same way. The 歯面基準 variable with
        ' this name is filled from 表示設定(29) instead and does not see this value.
        Dim ファイル出力 As Double
        ' Both states are read before any button is written. The four passes below check each
        ' button in turn, and reading afterwards would lose what the caller had selected.
        If 設定表示設定.Instance.RadioButton50.Checked = True Then
            ファイル読込 = 1
        End If
        ' Read independently of RadioButton50, so both flags can end up 1 if the form reports both
        ' buttons as checked. The restore at the end then writes 50 first and 44 second.
        If 設定表示設定.Instance.RadioButton44.Checked = True Then
            ファイル出力 = 1
        End If
        設定表示設定.Instance.RadioButton50.Checked = True
        歯面基準()
        設定表示設定.Instance.RadioButton44.Checked = True
        歯面基準()

        設定表示設定.Instance.RadioButton50.Checked = True
        歯面基準Ｂ()
        設定表示設定.Instance.RadioButton44.Checked = True
        歯面基準Ｂ()

        ' Only buttons that were checked on entry are checked again, with RadioButton44 last. If
        ' neither was checked on entry, RadioButton44 stays checked from the final pass. If a
        ' drawing call throws, these lines do not run and the buttons stay as the last pass set
        ' them.
        If ファイル読込 = 1 Then 設定表示設定.Instance.RadioButton50.Checked = True
        If ファイル出力 = 1 Then 設定表示設定.Instance.RadioButton44.Checked = True

    End Sub
    ''' <summary>
    ''' Draws reference lines, the gear axis and a cylinder or cone on the 図解析図 drawing. A square of
    ''' side 基準寸法 is laid out in the local Y–Z plane at X = 0. 点1–点8 are its corners and edge
    ''' midpoints, 点9–点12 are two lines through its centre tilted by 換算ねじれ角, and 点13–点14 run along Z
    ''' at Y = 基準点X·sin(圧力角). ねじれ角 and 圧力角 go straight into Math.Sin, Math.Cos and Math.Tan, so they
    ''' must already be in radians.
    ''' </summary>
    Sub 歯面基準()

        ' Controls two things further down. It decides whether RadioButton34 and RadioButton42 are
        ' toggled around each drawing call, and whether the TextBox17 shift is applied to the two
        ' tilted lines. At 0 neither happens, and the settings forms are read but not written by
        ' this method.
        Dim コマンド表示 As Double
        ' 基準表示 is never assigned in this method, so it stays 0 and only コマンド表示 opens the offset
        ' branches further down.
        Dim 基準表示 As Double
        ' World-space endpoints of the segment about to be sent. Each block that sends a line
        ' overwrites all six before copying them into slots 0–5 of 要素名, so no coordinate carries
        ' over from one block into the next.
        Dim 線始点X, 線始点Y, 線始点Z As Double
        Dim 線終点X, 線終点Y, 線終点Z As Double
        ' 補助点1 and 補助点2 hold the same two endpoints as 線始点 and 線終点, but in 回転 coordinates, before
        ' 行列 and 原点 are applied. Only 線始点 and 線終点 are copied into the arrays sent for drawing.
        Dim 補助点1X, 補助点1Y, 補助点1Z As Double
        Dim 補助点2X, 補助点2Y, 補助点2Z As Double

        ' RadioButton40 implies RadioButton34. When 40 is checked, 34 is checked here before
        ' コマンド表示 is read on the next line, so either button makes コマンド表示 1.
        If 設定表示設定.Instance.RadioButton40.Checked Then 設定表示設定.Instance.RadioButton34.Checked = True
        If 設定表示設定.Instance.RadioButton34.Checked Then コマンド表示 = 1

        ' These Integer variables take Double elements of 表示設定 through implicit conversion. That
        ' conversion rounds to the nearest integer with ties to even, so 2.5 becomes 2 and 3.5
        ' becomes 4. A NaN or out-of-range element raises OverflowException during the reads,
        ' before any drawing starts.
        Dim コマンド設定, 表示解析, 歯数一歯幅, 歯数有, 座標表示, 材料定数表示, 画面位置, パラメータ入力表示 As Integer
        Dim 座標計算基準, 解析モデル, 歯厚計算表示, 歯底表示, 平均表示, ＭＴ軸形状寸法表示, 印字範囲表示, 座標計算表示, 座標計算逆表示 As Double
        Dim 負荷条件表示, 材料条件表示, 解析結果表示, 歯形修整表示, 端面修整表示, 下面表示左, 上面表示右, 線図表示上, 面図表示下 As Double
        Dim 歯車設定表示, 諸元確認表示, 要目表表示, 測定点設定表示, ファイル出力, ファイル出力表示, ファイル読込, ファイル読込表示, 動力 As Double
        Dim 表示値34, 表示値35, 表示値36, 表示値37, 表示値38, 表示値39, 表示値40, 表示値41, 表示値42, 表示値43, 表示値44, 表示値45, 表示値46, 表示値47 As Double
        ' The six フラグ variables are plain copies of display settings 13, 49, 23, 24, 25 and 26.
        ' They are assigned after those settings have been read into their named variables.
        Dim 座標計算フラグ, 逆計算フラグ, 線図フラグ, 面図フラグ, 歯車設定フラグ, 諸元確認フラグ As Double

        Dim 押圧力値設定 As Double
        Dim 座標基本点表示 As Double
        ' From 歯車設定No, モジュール (element 12) scales the TextBox17 shift of the tilted lines. らせん角
        ' (element 11) decides the sign of that shift, and only the value 2 negates it.
        Dim 歯車設定, らせん角, モジュール, 設定圧力角, 有効歯幅, 設定ねじれ角, ずれ量, 歯厚, 直径 As Double

        ' 基準寸法 (element 11) is the side of the reference square. 歯車 (element 1) appears only in
        ' the four ねじれ角 = 0 conditions. 補正量 (element 13) is replaced during each tilted-line shift
        ' and restored right after.
        Dim 基準寸法, 歯車, 補正量, ねじれ角, 圧力角 As Double
        ' 基準点X sets the local Y of the 点13–点14 line as 基準点X·sin(圧力角) and the cylinder value in
        ' slot 3 as 基準点X·cos(圧力角). For example, 50 at 20° gives 17.10 for the line and 46.98 for
        ' the cylinder. Together with 方向点, all three coordinates fix the axis.
        Dim 基準点X, 基準点Y, 基準点Z As Double
        ' The values kept are elements 102–104. They feed both the axis direction and slots 1–3 of
        ' the cone, so changing those elements moves both.
        Dim 方向点X, 方向点Y, 方向点Z As Double
        ' Translation added after the 行列 product, to the fourteen 点 only. It is applied once per
        ' point, as the last step of the transform.
        Dim 原点X, 原点Y, 原点Z As Double
        ' 行列ij multiplies local component j into world component i, so 行列12 carries 回転Y into world
        ' X. When elements 58, 62 and 66 are 1 and the other six are 0, the matrix is the
        ' identity. Each world point is then its 回転 point plus 原点, so 回転2 (1.71, −4.70, 5.00) with
        ' 原点 (100, 0, 0) lands at (101.71, −4.70, 5.00).
        Dim 行列11, 行列12, 行列13, 行列21, 行列22, 行列23, 行列31, 行列32, 行列33 As Double
        ' 対象歯方向 = 0 selects the 点13–点14 line and the cylinder. Any other value, fractional or NaN
        ' included, selects the 60-long axis and the cone. 円筒長さ and 円錐長さ then set only the range
        ' of whichever solid is drawn.
        Dim 円筒長さ, 円錐長さ, 対象歯方向 As Double
        ' Of the 諸元値 variables, 諸元値77 is the one passed on, as slot 0 of the cone. Where a name is
        ' assigned from several indices, the last read wins. For example, 諸元値135 is read from 135,
        ' 147, 158 and 159 and ends as element 159.
        Dim 諸元値2, 諸元値3, 諸元値4, 諸元値12, 諸元値15, 諸元値16, 諸元値20 As Double
        Dim 諸元値33, 諸元値34, 諸元値35, 諸元値36, 諸元値37, 諸元値38, 諸元値39, 諸元値40, 諸元値41, 諸元値42, 諸元値43, 諸元値44, 諸元値45, 諸元値46 As Double
        Dim 諸元値52, 諸元値53, 諸元値54, 諸元値55, 諸元値56, 諸元値57, 諸元値67, 諸元値68, 諸元値69, 諸元値71, 諸元値72, 諸元値73, 諸元値77 As Double
        Dim 諸元値81, 諸元値82, 諸元値83, 諸元値84, 諸元値86, 諸元値87, 諸元値88, 諸元値89, 諸元値90, 諸元値91, 諸元値92, 諸元値96, 諸元値97, 諸元値98 As Double
        Dim 諸元値105, 諸元値106, 諸元値107, 諸元値108, 諸元値109, 諸元値110, 諸元値113, 諸元値115, 諸元値116, 諸元値117, 諸元値118, 諸元値119 As Double
        Dim 諸元値120, 諸元値121, 諸元値122, 諸元値123, 諸元値124, 諸元値125, 諸元値126, 諸元値127, 諸元値128, 諸元値129, 諸元値130, 諸元値131, 諸元値132 As Double
        Dim 諸元値134, 諸元値135, 諸元値136, 諸元値137, 諸元値138, 諸元値139, 諸元値140, 諸元値141, 諸元値142, 諸元値143, 諸元値144, 諸元値145, 諸元値148, 諸元値149, 諸元値154, 諸元値155 As Double
        Dim 諸元値204, 諸元値205, 諸元値206, 諸元値211, 諸元値212, 諸元値213, 諸元値214, 諸元値215, 諸元値216, 諸元値219 As Double
        Dim 諸元値220, 諸元値221, 諸元値222, 諸元値223, 諸元値224, 諸元値225, 諸元値226, 諸元値227, 諸元値228, 諸元値229 As Double
        Dim 諸元値230, 諸元値231, 諸元値232, 諸元値233, 諸元値234, 諸元値235, 諸元値236, 諸元値237, 諸元値238, 諸元値239 As Double
        Dim 諸元値240, 諸元値241, 諸元値242, 諸元値243, 諸元値244, 諸元値245, 諸元値246, 諸元値247, 諸元値248, 諸元値249 As Double
        Dim 諸元値250, 諸元値254, 諸元値255, 諸元値260, 諸元値261 As Double

        ' 係数2 scales every local Y and 係数3 every local Z. Both are fixed at 1.0 below, so the
        ' square keeps the side 基準寸法. A different value would stretch the outline and tilted lines
        ' along one local axis only.
        Dim 係数1, 係数2, 係数3 As Double
        ' All three offsets are set to 0, so the square and the lines are centred on the local
        ' origin before rotation. Every local X equals オフセットX, which puts all fourteen points in
        ' the plane X = 0.
        Dim オフセットX, オフセットY, オフセットZ As Double
        ' Both are set to 基準寸法, which is what makes the outline square. 点9–点10 uses 寸法Y and
        ' 点11–点12 uses 寸法Z, so the two tilted lines differ in length only if these two differ.
        Dim 寸法Y, 寸法Z As Double
        ' 換算ねじれ角 keeps the sign of ねじれ角 and equals it when 圧力角 is 0. For 圧力角 strictly between 0
        ' and 90°, its size is smaller than that of any non-zero ねじれ角, because the tangent is
        ' multiplied by a cosine below 1.
        Dim 換算ねじれ角 As Double
        ' Each 点 is used twice. It first holds a local point in the Y–Z plane, then is overwritten
        ' with its world position once 回転 has been computed. Reading a 点 before the 行列 step gives
        ' local coordinates, and after it world coordinates.
        Dim 点1X, 点1Y, 点1Z, 点2X, 点2Y, 点2Z, 点3X, 点3Y, 点3Z, 点4X, 点4Y, 点4Z, 点5X, 点5Y, 点5Z As Double
        Dim 点6X, 点6Y, 点6Z, 点7X, 点7Y, 点7Z, 点8X, 点8Y, 点8Z, 点9X, 点9Y, 点9Z, 点10X, 点10Y, 点10Z As Double
        Dim 点11X, 点11Y, 点11Z, 点12X, 点12Y, 点12Z, 点13X, 点13Y, 点13Z, 点14X, 点14Y, 点14Z As Double
        ' Worked example for point 8, local (0, 5, 5), with 圧力角 and ねじれ角 both 20°. Turning by 圧力角
        ' gives (−1.71, 4.70, 5). Turning that by ねじれ角 about X gives (−1.71, 2.70, 6.31). The
        ' length stays 7.07 = 5√2 because each step is a pure rotation.
        Dim 回転1X, 回転1Y, 回転1Z, 回転2X, 回転2Y, 回転2Z, 回転3X, 回転3Y, 回転3Z, 回転4X, 回転4Y, 回転4Z, 回転5X, 回転5Y, 回転5Z As Double
        Dim 回転6X, 回転6Y, 回転6Z, 回転7X, 回転7Y, 回転7Z, 回転8X, 回転8Y, 回転8Z, 回転9X, 回転9Y, 回転9Z, 回転10X, 回転10Y, 回転10Z As Double
        Dim 回転11X, 回転11Y, 回転11Z, 回転12X, 回転12Y, 回転12Z, 回転13X, 回転13Y, 回転13Z, 回転14X, 回転14Y, 回転14Z As Double
        ' Example with 基準点 (3, 4, 0) and 方向点 (0, 0, 0). The unit vector is (0.6, 0.8, 0), so the
        ' axis runs from (−15, −20, 0) to (21, 28, 0).
        Dim 軸始点X, 軸始点Y, 軸始点Z, 軸終点X, 軸終点Y, 軸終点Z As Double
        ' For the cone, both bounds are first set from 方向点Z and 20, then overwritten by ±円錐長さ/2.
        ' So 円錐長さ 30 sends −15 and 15 whatever 方向点Z is.
        Dim 範囲下限, 範囲上限 As Double
        ' 色 is 0 when written to slot 7 of the cylinder. The cone sends no colour, and its slot 7
        ' is also 0 from the ReDim.
        Dim 色 As Integer

        Dim 円周率 As Double = 3.14159265358979

        ' Element 0 is not read from any of the four settings arrays in this method. The reads
        ' here start at index 5, and those from the gear and design arrays start at index 1.
        Dim パラメータNo() As Double
        ' The array returned by 解析設定 replaces the one sized here. Indices 5 and 30 are read from
        ' it, so it must hold at least 31 elements.
        ReDim パラメータNo(60)
        パラメータNo = ホーム.Instance.解析設定()


        押圧力値設定 = パラメータNo(5)
        座標基本点表示 = パラメータNo(30)

        ' This array comes from 設定歯車設定, whose hand radio buttons 歯面基準Ｂ flips. This method reads
        ' the array but writes none of those buttons.
        Dim 歯車設定No() As Double

        ' The returned array replaces this one. Indices up to 24 are read, so it must hold at
        ' least 25 elements.
        ReDim 歯車設定No(60)
        歯車設定No = 設定歯車設定.Instance.歯車設定()


        歯車設定 = 歯車設定No(1)
        らせん角 = 歯車設定No(11)
        モジュール = 歯車設定No(12)
        設定圧力角 = 歯車設定No(13)
        有効歯幅 = 歯車設定No(14)
        設定ねじれ角 = 歯車設定No(21)
        ずれ量 = 歯車設定No(22)
        歯厚 = 歯車設定No(23)
        直径 = 歯車設定No(24)

        Dim 表示設定() As Double
        ' The returned array replaces this one. Index 49 is the highest read, so it must hold at
        ' least 50 elements.
        ReDim 表示設定(60)
        表示設定 = 設定表示設定.Instance.表示設定()
        コマンド設定 = 表示設定(48)
        表示解析 = 表示設定(1)
        歯数一歯幅 = 表示設定(2)
        歯数有 = 表示設定(3)
        座標計算基準 = 表示設定(4)
        座標表示 = 表示設定(5)
        解析モデル = 表示設定(6)
        歯厚計算表示 = 表示設定(7)
        歯底表示 = 表示設定(8)
        平均表示 = 表示設定(9)
        ＭＴ軸形状寸法表示 = 表示設定(10)
        材料定数表示 = 表示設定(11)
        印字範囲表示 = 表示設定(12)
        座標計算表示 = 表示設定(13)
        座標計算逆表示 = 表示設定(49)
        画面位置 = 表示設定(14)
        パラメータ入力表示 = 表示設定(15)
        負荷条件表示 = 表示設定(16)
        材料条件表示 = 表示設定(17)
        解析結果表示 = 表示設定(18)
        歯形修整表示 = 表示設定(19)
        端面修整表示 = 表示設定(20)
        下面表示左 = 表示設定(21)
        上面表示右 = 表示設定(22)
        線図表示上 = 表示設定(23)
        面図表示下 = 表示設定(24)
        歯車設定表示 = 表示設定(25)
        諸元確認表示 = 表示設定(26)
        要目表表示 = 表示設定(27)
        測定点設定表示 = 表示設定(28)
        ファイル出力 = 表示設定(29)
        ファイル出力表示 = 表示設定(30)
        ファイル読込 = 表示設定(31)
        ファイル読込表示 = 表示設定(32)
        動力 = 表示設定(33)
        表示値34 = 表示設定(34)
        表示値35 = 表示設定(35)
        表示値36 = 表示設定(36)
        表示値37 = 表示設定(37)
        表示値38 = 表示設定(38)
        表示値39 = 表示設定(39)
        表示値40 = 表示設定(40)
        表示値41 = 表示設定(41)
        表示値42 = 表示設定(42)
        表示値43 = 表示設定(43)
        表示値44 = 表示設定(44)
        表示値45 = 表示設定(45)
        表示値46 = 表示設定(46)
        表示値47 = 表示設定(47)
        座標計算フラグ = 座標計算表示
        逆計算フラグ = 座標計算逆表示
        線図フラグ = 線図表示上
        面図フラグ = 面図表示下
        歯車設定フラグ = 歯車設定表示
        諸元確認フラグ = 諸元確認表示

        Dim 諸元設計No() As Double

        ' The returned array replaces this one. Indices up to 268 are read, so it must hold at
        ' least 269 elements or an IndexOutOfRangeException follows. Several variables are read
        ' twice and the later index wins: 対象歯方向 ends as element 101, not 85, and 方向点X..Z end as
        ' elements 102–104, not 78–80. The 3×3 matrix is filled column by column, so elements
        ' 58–60 become 行列11, 行列21 and 行列31.
        ReDim 諸元設計No(300)
        諸元設計No = 設計諸元設計.Instance.諸元設計()

        基準寸法 = 諸元設計No(11)
        歯車 = 諸元設計No(1)
        諸元値3 = 諸元設計No(3)
        諸元値4 = 諸元設計No(4)
        諸元値12 = 諸元設計No(12)
        補正量 = 諸元設計No(13)
        ねじれ角 = 諸元設計No(14)
        諸元値15 = 諸元設計No(15)
        諸元値16 = 諸元設計No(16)
        基準点X = 諸元設計No(17)
        基準点Y = 諸元設計No(18)
        基準点Z = 諸元設計No(19)
        諸元値20 = 諸元設計No(20)
        諸元値2 = 諸元設計No(2)
        円筒長さ = 諸元設計No(31)
        円錐長さ = 諸元設計No(32)
        諸元値33 = 諸元設計No(33)
        諸元値34 = 諸元設計No(34)
        諸元値35 = 諸元設計No(35)
        諸元値36 = 諸元設計No(36)
        諸元値37 = 諸元設計No(37)
        諸元値38 = 諸元設計No(38)
        諸元値41 = 諸元設計No(41)
        諸元値42 = 諸元設計No(42)
        諸元値43 = 諸元設計No(43)
        諸元値44 = 諸元設計No(44)
        諸元値45 = 諸元設計No(45)
        諸元値46 = 諸元設計No(46)
        諸元値39 = 諸元設計No(39)
        諸元値40 = 諸元設計No(40)
        諸元値52 = 諸元設計No(52)
        圧力角 = 諸元設計No(99)
        諸元値53 = 諸元設計No(53)
        諸元値54 = 諸元設計No(54)
        諸元値55 = 諸元設計No(55)
        行列11 = 諸元設計No(58)
        行列21 = 諸元設計No(59)
        行列31 = 諸元設計No(60)
        行列12 = 諸元設計No(61)
        行列22 = 諸元設計No(62)
        行列32 = 諸元設計No(63)
        行列13 = 諸元設計No(64)
        行列23 = 諸元設計No(65)
        行列33 = 諸元設計No(66)
        原点X = 諸元設計No(93)
        原点Y = 諸元設計No(94)
        原点Z = 諸元設計No(95)
        諸元値96 = 諸元設計No(96)
        諸元値97 = 諸元設計No(97)
        諸元値98 = 諸元設計No(98)
        諸元値67 = 諸元設計No(67)
        諸元値68 = 諸元設計No(68)
        諸元値69 = 諸元設計No(69)
        諸元値73 = 諸元設計No(73)
        諸元値71 = 諸元設計No(71)
        諸元値72 = 諸元設計No(72)
        諸元値56 = 諸元設計No(56)
        諸元値57 = 諸元設計No(57)
        諸元値77 = 諸元設計No(77)
        方向点X = 諸元設計No(78)
        方向点Y = 諸元設計No(79)
        方向点Z = 諸元設計No(80)
        諸元値81 = 諸元設計No(81)
        諸元値82 = 諸元設計No(82)
        諸元値83 = 諸元設計No(83)
        諸元値84 = 諸元設計No(84)
        対象歯方向 = 諸元設計No(85)
        諸元値86 = 諸元設計No(86)
        諸元値87 = 諸元設計No(87)
        諸元値88 = 諸元設計No(88)
        諸元値89 = 諸元設計No(89)
        諸元値90 = 諸元設計No(90)
        諸元値91 = 諸元設計No(91)
        諸元値92 = 諸元設計No(92)
        対象歯方向 = 諸元設計No(101)
        方向点X = 諸元設計No(102)
        方向点Y = 諸元設計No(103)
        方向点Z = 諸元設計No(104)
        諸元値105 = 諸元設計No(105)
        諸元値106 = 諸元設計No(106)
        諸元値107 = 諸元設計No(107)
        諸元値108 = 諸元設計No(108)
        諸元値109 = 諸元設計No(109)
        諸元値110 = 諸元設計No(110)
        諸元値33 = 諸元設計No(111)
        諸元値34 = 諸元設計No(112)
        諸元値113 = 諸元設計No(113)
        諸元値115 = 諸元設計No(115)
        諸元値116 = 諸元設計No(116)
        諸元値117 = 諸元設計No(117)
        諸元値118 = 諸元設計No(118)
        諸元値119 = 諸元設計No(119)
        諸元値120 = 諸元設計No(120)
        諸元値121 = 諸元設計No(121)
        諸元値122 = 諸元設計No(122)
        諸元値123 = 諸元設計No(123)
        諸元値124 = 諸元設計No(124)
        諸元値125 = 諸元設計No(125)
        諸元値126 = 諸元設計No(126)
        諸元値127 = 諸元設計No(127)
        諸元値128 = 諸元設計No(128)
        諸元値129 = 諸元設計No(129)
        諸元値130 = 諸元設計No(130)
        諸元値131 = 諸元設計No(131)
        諸元値132 = 諸元設計No(132)
        諸元値145 = 諸元設計No(123)
        諸元値134 = 諸元設計No(134)
        諸元値135 = 諸元設計No(135)
        諸元値136 = 諸元設計No(136)
        諸元値137 = 諸元設計No(137)
        諸元値138 = 諸元設計No(138)
        諸元値139 = 諸元設計No(139)
        諸元値140 = 諸元設計No(140)
        諸元値141 = 諸元設計No(141)
        諸元値142 = 諸元設計No(142)
        諸元値143 = 諸元設計No(143)
        諸元値144 = 諸元設計No(144)
        諸元値145 = 諸元設計No(145)
        諸元値134 = 諸元設計No(146)
        諸元値135 = 諸元設計No(147)
        諸元値148 = 諸元設計No(148)
        諸元値149 = 諸元設計No(149)
        諸元値144 = 諸元設計No(150)
        諸元値131 = 諸元設計No(151)
        諸元値132 = 諸元設計No(152)
        諸元値140 = 諸元設計No(153)
        諸元値154 = 諸元設計No(154)
        諸元値155 = 諸元設計No(155)
        諸元値155 = 諸元設計No(156)
        諸元値140 = 諸元設計No(157)
        諸元値135 = 諸元設計No(158)
        諸元値135 = 諸元設計No(159)
        諸元値148 = 諸元設計No(160)
        諸元値140 = 諸元設計No(161)
        諸元値154 = 諸元設計No(162)
        諸元値204 = 諸元設計No(204)
        諸元値205 = 諸元設計No(205)
        諸元値206 = 諸元設計No(206)
        諸元値89 = 諸元設計No(207)
        諸元値82 = 諸元設計No(208)
        諸元値83 = 諸元設計No(209)
        諸元値84 = 諸元設計No(210)
        諸元値211 = 諸元設計No(211)
        諸元値212 = 諸元設計No(212)
        諸元値213 = 諸元設計No(213)
        諸元値214 = 諸元設計No(214)
        諸元値215 = 諸元設計No(215)
        諸元値216 = 諸元設計No(216)
        諸元値35 = 諸元設計No(217)
        諸元値36 = 諸元設計No(218)
        諸元値219 = 諸元設計No(219)
        諸元値220 = 諸元設計No(220)
        諸元値221 = 諸元設計No(221)
        諸元値222 = 諸元設計No(222)
        諸元値223 = 諸元設計No(223)
        諸元値224 = 諸元設計No(224)
        諸元値225 = 諸元設計No(225)
        諸元値226 = 諸元設計No(226)
        諸元値227 = 諸元設計No(227)
        諸元値228 = 諸元設計No(228)
        諸元値229 = 諸元設計No(229)
        諸元値230 = 諸元設計No(230)
        諸元値231 = 諸元設計No(231)
        諸元値232 = 諸元設計No(232)
        諸元値233 = 諸元設計No(233)
        諸元値234 = 諸元設計No(234)
        諸元値235 = 諸元設計No(235)
        諸元値236 = 諸元設計No(236)
        諸元値237 = 諸元設計No(237)
        諸元値238 = 諸元設計No(238)
        諸元値239 = 諸元設計No(239)
        諸元値240 = 諸元設計No(240)
        諸元値241 = 諸元設計No(241)
        諸元値242 = 諸元設計No(242)
        諸元値243 = 諸元設計No(243)
        諸元値244 = 諸元設計No(244)
        諸元値245 = 諸元設計No(245)
        諸元値246 = 諸元設計No(246)
        諸元値247 = 諸元設計No(247)
        諸元値248 = 諸元設計No(248)
        諸元値249 = 諸元設計No(249)
        諸元値250 = 諸元設計No(250)
        諸元値239 = 諸元設計No(251)
        諸元値240 = 諸元設計No(252)
        諸元値241 = 諸元設計No(253)
        諸元値254 = 諸元設計No(254)
        諸元値255 = 諸元設計No(255)
        諸元値250 = 諸元設計No(256)
        諸元値237 = 諸元設計No(257)
        諸元値238 = 諸元設計No(258)
        諸元値246 = 諸元設計No(259)
        諸元値260 = 諸元設計No(260)
        諸元値261 = 諸元設計No(261)
        諸元値261 = 諸元設計No(262)
        諸元値246 = 諸元設計No(263)
        諸元値241 = 諸元設計No(264)
        諸元値241 = 諸元設計No(265)
        諸元値254 = 諸元設計No(266)
        諸元値246 = 諸元設計No(267)
        諸元値260 = 諸元設計No(268)
        係数1 = 1.0
        係数2 = 1.0
        係数3 = 1.0
        オフセットX = 0.0
        オフセットY = 0.0
        オフセットZ = 0.0
        寸法Z = 基準寸法
        寸法Y = 基準寸法
        点1X = オフセットX
        点1Y = オフセットY
        点1Z = 係数3 * 寸法Z / 2 + オフセットZ
        点2X = オフセットX
        点2Y = -(係数2 * 寸法Y / 2) + オフセットY
        点2Z = 係数3 * 寸法Z / 2 + オフセットZ
        点3X = オフセットX
        点3Y = -(係数2 * 寸法Y / 2) + オフセットY
        点3Z = オフセットZ
        点4X = オフセットX
        点4Y = -(係数2 * 寸法Y / 2) + オフセットY
        点4Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点5X = オフセットX
        点5Y = オフセットY
        点5Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点6X = オフセットX
        点6Y = 係数2 * 寸法Y / 2 + オフセットY
        点6Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点7X = オフセットX
        点7Y = 係数2 * 寸法Y / 2 + オフセットY
        点7Z = オフセットZ
        点8X = オフセットX
        点8Y = 係数2 * 寸法Y / 2 + オフセットY
        点8Z = 係数3 * 寸法Z / 2 + オフセットZ
        換算ねじれ角 = Math.Atan(Math.Tan(ねじれ角) * Math.Cos(圧力角))
        点9X = オフセットX
        点9Y = 係数2 * 寸法Y / 2 + オフセットY
        ' 換算ねじれ角 = atan(tan ねじれ角 · cos 圧力角). With both angles at 20° (0.3491 rad) that is
        ' atan(0.36397 × 0.93969) = atan(0.34202) ≈ 18.88°, so with 基準寸法 10 点9Z becomes −5 ×
        ' 0.34202 = −1.71. With ねじれ角 = 0 the formula also gives オフセットZ, so this branch yields the
        ' same value whatever 歯車 is. 歯面基準Ｂ uses the formula alone.
        If ねじれ角 = 0 And 歯車 = 0 Then
            点9Z = オフセットZ
        Else
            点9Z = -(係数3 * (寸法Y / 2) * Math.Tan(換算ねじれ角)) + オフセットZ
        End If
        点10X = オフセットX
        点10Y = -(係数2 * 寸法Y / 2) + オフセットY
        ' 点10 mirrors 点9 through the centre, with t = tan(換算ねじれ角). 点9 at Y = +h has Z = −h·t, and
        ' 点10 at Y = −h has Z = +h·t. With the 20°/20° values and 基準寸法 10, 点10Z is +1.71, and the
        ' line falls with slope −t in the local Y–Z plane.
        If ねじれ角 = 0 And 歯車 = 0 Then
            点10Z = オフセットZ
        Else
            点10Z = 係数3 * (寸法Y / 2) * Math.Tan(換算ねじれ角) + オフセットZ
        End If
        点11X = オフセットX
        ' 点11 and 点12 tilt the other way from 点9 and 点10. 点11 sits at Z = −h with Y =
        ' −h·tan(換算ねじれ角), and 点12 mirrors it at Z = +h, where h = 基準寸法/2. With ねじれ角 = 0 the
        ' formula also gives オフセットY.
        If ねじれ角 = 0 And 歯車 = 0 Then
            点11Y = オフセットY
        Else
            点11Y = -(係数2 * (寸法Z / 2) * Math.Tan(換算ねじれ角)) + オフセットY
        End If
        点11Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点12X = オフセットX
        ' 点12 mirrors 点11, with Y = +h·t at Z = +h. In local (Y, Z), the 点11–点12 direction is
        ' (2ht, 2h) and the 点9–点10 direction is (−2h, 2ht). Their dot product is −4h²t + 4h²t = 0,
        ' so the two tilted lines are perpendicular and cross at the centre for any ねじれ角. The two
        ' rotations keep that angle.
        If ねじれ角 = 0 And 歯車 = 0 Then
            点12Y = オフセットY
        Else
            点12Y = 係数2 * (寸法Z / 2) * Math.Tan(換算ねじれ角) + オフセットY
        End If
        点12Z = 係数3 * 寸法Z / 2 + オフセットZ
        点13X = オフセットX
        点13Y = 係数2 * 基準点X * Math.Sin(圧力角) + オフセットY
        点13Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点14X = オフセットX
        点14Y = 係数2 * 基準点X * Math.Sin(圧力角) + オフセットY
        点14Z = 係数3 * 寸法Z / 2 + オフセットZ
        回転1X = 点1X * Math.Cos(圧力角) - 点1Y * Math.Sin(圧力角)
        回転1Y = (点1X * Math.Sin(圧力角) + 点1Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点1Z * Math.Sin(ねじれ角)
        回転1Z = (点1X * Math.Sin(圧力角) + 点1Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点1Z * Math.Cos(ねじれ角)
        回転2X = 点2X * Math.Cos(圧力角) - 点2Y * Math.Sin(圧力角)
        回転2Y = (点2X * Math.Sin(圧力角) + 点2Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点2Z * Math.Sin(ねじれ角)
        回転2Z = (点2X * Math.Sin(圧力角) + 点2Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点2Z * Math.Cos(ねじれ角)
        回転3X = 点3X * Math.Cos(圧力角) - 点3Y * Math.Sin(圧力角)
        回転3Y = (点3X * Math.Sin(圧力角) + 点3Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点3Z * Math.Sin(ねじれ角)
        回転3Z = (点3X * Math.Sin(圧力角) + 点3Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点3Z * Math.Cos(ねじれ角)
        回転4X = 点4X * Math.Cos(圧力角) - 点4Y * Math.Sin(圧力角)
        回転4Y = (点4X * Math.Sin(圧力角) + 点4Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点4Z * Math.Sin(ねじれ角)
        回転4Z = (点4X * Math.Sin(圧力角) + 点4Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点4Z * Math.Cos(ねじれ角)
        回転5X = 点5X * Math.Cos(圧力角) - 点5Y * Math.Sin(圧力角)
        回転5Y = (点5X * Math.Sin(圧力角) + 点5Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点5Z * Math.Sin(ねじれ角)
        回転5Z = (点5X * Math.Sin(圧力角) + 点5Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点5Z * Math.Cos(ねじれ角)
        回転6X = 点6X * Math.Cos(圧力角) - 点6Y * Math.Sin(圧力角)
        回転6Y = (点6X * Math.Sin(圧力角) + 点6Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点6Z * Math.Sin(ねじれ角)
        回転6Z = (点6X * Math.Sin(圧力角) + 点6Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点6Z * Math.Cos(ねじれ角)
        回転7X = 点7X * Math.Cos(圧力角) - 点7Y * Math.Sin(圧力角)
        回転7Y = (点7X * Math.Sin(圧力角) + 点7Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点7Z * Math.Sin(ねじれ角)
        回転7Z = (点7X * Math.Sin(圧力角) + 点7Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点7Z * Math.Cos(ねじれ角)
        回転8X = 点8X * Math.Cos(圧力角) - 点8Y * Math.Sin(圧力角)
        回転8Y = (点8X * Math.Sin(圧力角) + 点8Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点8Z * Math.Sin(ねじれ角)
        回転8Z = (点8X * Math.Sin(圧力角) + 点8Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点8Z * Math.Cos(ねじれ角)
        回転9X = 点9X * Math.Cos(圧力角) - 点9Y * Math.Sin(圧力角)
        回転9Y = (点9X * Math.Sin(圧力角) + 点9Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点9Z * Math.Sin(ねじれ角)
        回転9Z = (点9X * Math.Sin(圧力角) + 点9Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点9Z * Math.Cos(ねじれ角)
        回転10X = 点10X * Math.Cos(圧力角) - 点10Y * Math.Sin(圧力角)
        回転10Y = (点10X * Math.Sin(圧力角) + 点10Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点10Z * Math.Sin(ねじれ角)
        回転10Z = (点10X * Math.Sin(圧力角) + 点10Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点10Z * Math.Cos(ねじれ角)
        回転11X = 点11X * Math.Cos(圧力角) - 点11Y * Math.Sin(圧力角)
        回転11Y = (点11X * Math.Sin(圧力角) + 点11Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点11Z * Math.Sin(ねじれ角)
        回転11Z = (点11X * Math.Sin(圧力角) + 点11Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点11Z * Math.Cos(ねじれ角)
        回転12X = 点12X * Math.Cos(圧力角) - 点12Y * Math.Sin(圧力角)
        回転12Y = (点12X * Math.Sin(圧力角) + 点12Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点12Z * Math.Sin(ねじれ角)
        回転12Z = (点12X * Math.Sin(圧力角) + 点12Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点12Z * Math.Cos(ねじれ角)
        回転13X = 点13X * Math.Cos(圧力角) - 点13Y * Math.Sin(圧力角)
        回転13Y = (点13X * Math.Sin(圧力角) + 点13Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点13Z * Math.Sin(ねじれ角)
        回転13Z = (点13X * Math.Sin(圧力角) + 点13Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点13Z * Math.Cos(ねじれ角)
        回転14X = 点14X * Math.Cos(圧力角) - 点14Y * Math.Sin(圧力角)
        回転14Y = (点14X * Math.Sin(圧力角) + 点14Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点14Z * Math.Sin(ねじれ角)
        回転14Z = (点14X * Math.Sin(圧力角) + 点14Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点14Z * Math.Cos(ねじれ角)
        点1X = 行列11 * 回転1X + 行列12 * 回転1Y + 行列13 * 回転1Z + 原点X
        点1Y = 行列21 * 回転1X + 行列22 * 回転1Y + 行列23 * 回転1Z + 原点Y
        点1Z = 行列31 * 回転1X + 行列32 * 回転1Y + 行列33 * 回転1Z + 原点Z
        点2X = 行列11 * 回転2X + 行列12 * 回転2Y + 行列13 * 回転2Z + 原点X
        点2Y = 行列21 * 回転2X + 行列22 * 回転2Y + 行列23 * 回転2Z + 原点Y
        点2Z = 行列31 * 回転2X + 行列32 * 回転2Y + 行列33 * 回転2Z + 原点Z
        点3X = 行列11 * 回転3X + 行列12 * 回転3Y + 行列13 * 回転3Z + 原点X
        点3Y = 行列21 * 回転3X + 行列22 * 回転3Y + 行列23 * 回転3Z + 原点Y
        点3Z = 行列31 * 回転3X + 行列32 * 回転3Y + 行列33 * 回転3Z + 原点Z
        点4X = 行列11 * 回転4X + 行列12 * 回転4Y + 行列13 * 回転4Z + 原点X
        点4Y = 行列21 * 回転4X + 行列22 * 回転4Y + 行列23 * 回転4Z + 原点Y
        点4Z = 行列31 * 回転4X + 行列32 * 回転4Y + 行列33 * 回転4Z + 原点Z
        点5X = 行列11 * 回転5X + 行列12 * 回転5Y + 行列13 * 回転5Z + 原点X
        点5Y = 行列21 * 回転5X + 行列22 * 回転5Y + 行列23 * 回転5Z + 原点Y
        点5Z = 行列31 * 回転5X + 行列32 * 回転5Y + 行列33 * 回転5Z + 原点Z
        点6X = 行列11 * 回転6X + 行列12 * 回転6Y + 行列13 * 回転6Z + 原点X
        点6Y = 行列21 * 回転6X + 行列22 * 回転6Y + 行列23 * 回転6Z + 原点Y
        点6Z = 行列31 * 回転6X + 行列32 * 回転6Y + 行列33 * 回転6Z + 原点Z
        点7X = 行列11 * 回転7X + 行列12 * 回転7Y + 行列13 * 回転7Z + 原点X
        点7Y = 行列21 * 回転7X + 行列22 * 回転7Y + 行列23 * 回転7Z + 原点Y
        点7Z = 行列31 * 回転7X + 行列32 * 回転7Y + 行列33 * 回転7Z + 原点Z
        点8X = 行列11 * 回転8X + 行列12 * 回転8Y + 行列13 * 回転8Z + 原点X
        点8Y = 行列21 * 回転8X + 行列22 * 回転8Y + 行列23 * 回転8Z + 原点Y
        点8Z = 行列31 * 回転8X + 行列32 * 回転8Y + 行列33 * 回転8Z + 原点Z
        点9X = 行列11 * 回転9X + 行列12 * 回転9Y + 行列13 * 回転9Z + 原点X
        点9Y = 行列21 * 回転9X + 行列22 * 回転9Y + 行列23 * 回転9Z + 原点Y
        点9Z = 行列31 * 回転9X + 行列32 * 回転9Y + 行列33 * 回転9Z + 原点Z
        点10X = 行列11 * 回転10X + 行列12 * 回転10Y + 行列13 * 回転10Z + 原点X
        点10Y = 行列21 * 回転10X + 行列22 * 回転10Y + 行列23 * 回転10Z + 原点Y
        点10Z = 行列31 * 回転10X + 行列32 * 回転10Y + 行列33 * 回転10Z + 原点Z
        点11X = 行列11 * 回転11X + 行列12 * 回転11Y + 行列13 * 回転11Z + 原点X
        点11Y = 行列21 * 回転11X + 行列22 * 回転11Y + 行列23 * 回転11Z + 原点Y
        点11Z = 行列31 * 回転11X + 行列32 * 回転11Y + 行列33 * 回転11Z + 原点Z
        点12X = 行列11 * 回転12X + 行列12 * 回転12Y + 行列13 * 回転12Z + 原点X
        点12Y = 行列21 * 回転12X + 行列22 * 回転12Y + 行列23 * 回転12Z + 原点Y
        点12Z = 行列31 * 回転12X + 行列32 * 回転12Y + 行列33 * 回転12Z + 原点Z
        点13X = 行列11 * 回転13X + 行列12 * 回転13Y + 行列13 * 回転13Z + 原点X
        点13Y = 行列21 * 回転13X + 行列22 * 回転13Y + 行列23 * 回転13Z + 原点Y
        点13Z = 行列31 * 回転13X + 行列32 * 回転13Y + 行列33 * 回転13Z + 原点Z
        点14X = 行列11 * 回転14X + 行列12 * 回転14Y + 行列13 * 回転14Z + 原点X
        点14Y = 行列21 * 回転14X + 行列22 * 回転14Y + 行列23 * 回転14Z + 原点Y
        点14Z = 行列31 * 回転14X + 行列32 * 回転14Y + 行列33 * 回転14Z + 原点Z
        ' By here each 点 holds world coordinates. The local point is turned by 圧力角 about Z, then
        ' by ねじれ角 about X (the result is kept in 回転), then multiplied by 行列 and shifted by 原点.
        ' Every local X is 0, so 回転X = −Y·sin(圧力角). For example, 点2 with 基準寸法 10, 圧力角 20° and ねじれ角
        ' 0 gives 回転2 = (1.71, −4.70, 5.00). The loop draws the edges 8→2→4→6→8, so only the
        ' corners are used and 点1, 点3, 点5 and 点7 are not drawn.
        If HomeDetailSettingsForm.Instance.CheckBox22.Checked = True Then
            ' 座標 picks which of the four edges this pass sends. The If blocks below are
            ' independent, and each pass enters exactly one of them.
            Dim 座標 As Integer
            Dim 要素名() As Double
            ' Four passes send the four sides as separate segments. Each edge starts where the
            ' previous one ended, and the fourth ends at 点8, where the first began, which closes
            ' the outline.
            For 座標 = 1 To 4
                ' Edge 1 runs from 点8 (local Y = +h, Z = +h) to 点2 (Y = −h, Z = +h), the side at
                ' local Z = +h.
                If 座標 = 1 Then
                    線始点X = 点8X
                    線始点Y = 点8Y
                    線始点Z = 点8Z
                    線終点X = 点2X
                    線終点Y = 点2Y
                    線終点Z = 点2Z
                    補助点1X = 回転8X
                    補助点1Y = 回転8Y
                    補助点1Z = 回転8Z
                    補助点2X = 回転2X
                    補助点2Y = 回転2Y
                    補助点2Z = 回転2Z

                End If
                ' Edge 2 runs from 点2 to 点4, the side at local Y = −h.
                If 座標 = 2 Then
                    線始点X = 点2X
                    線始点Y = 点2Y
                    線始点Z = 点2Z
                    線終点X = 点4X
                    線終点Y = 点4Y
                    線終点Z = 点4Z
                    補助点1X = 回転2X
                    補助点1Y = 回転2Y
                    補助点1Z = 回転2Z
                    補助点2X = 回転4X
                    補助点2Y = 回転4Y
                    補助点2Z = 回転4Z

                End If
                ' Edge 3 runs from 点4 to 点6, the side at local Z = −h.
                If 座標 = 3 Then
                    線始点X = 点4X
                    線始点Y = 点4Y
                    線始点Z = 点4Z
                    線終点X = 点6X
                    線終点Y = 点6Y
                    線終点Z = 点6Z
                    補助点1X = 回転4X
                    補助点1Y = 回転4Y
                    補助点1Z = 回転4Z
                    補助点2X = 回転6X
                    補助点2Y = 回転6Y
                    補助点2Z = 回転6Z
                End If
                ' Edge 4 runs from 点6 back to 点8, the side at local Y = +h, ending at the first
                ' edge's start.
                If 座標 = 4 Then
                    線始点X = 点6X
                    線始点Y = 点6Y
                    線始点Z = 点6Z
                    線終点X = 点8X
                    線終点Y = 点8Y
                    線終点Z = 点8Z
                    補助点1X = 回転6X
                    補助点1Y = 回転6Y
                    補助点1Z = 回転6Z
                    補助点2X = 回転8X
                    補助点2Y = 回転8Y
                    補助点2Z = 回転8Z
                End If
                ' ReDim without Preserve gives a new zero-filled array of 31 elements on each
                ' pass. Slots not set here (6 and 9–30) are therefore 0, and nothing carries over
                ' from the previous edge. Slots 0–2 are the start point and 3–5 the end point.
                ' Slots 7 and 8 are 1 on this drawing, while 歯面基準Ｂ sends 2 in slot 7 for the same
                ' outline.
                ReDim 要素名(30)
                要素名(0) = 線始点X
                要素名(1) = 線始点Y
                要素名(2) = 線始点Z
                要素名(3) = 線終点X
                要素名(4) = 線終点Y
                要素名(5) = 線終点Z
                要素名(7) = 1
                要素名(8) = 1
                ' While コマンド表示 is 1, RadioButton34 is checked for the duration of each drawing
                ' call and RadioButton42 between calls. The same pairing wraps every drawing call
                ' in this method, and the method ends with 34 checked again.
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                図解析図.Instance.線画(要素名)
                ' When コマンド表示 is 0, neither button is touched, so all four edges are drawn under
                ' whatever button state the caller left.
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            Next 座標
        End If

        ' CheckBox21 sends the 点9–点10 tilted line. In both methods, this line is the only one
        ' given slot 7 = 4.
        If HomeDetailSettingsForm.Instance.CheckBox21.Checked = True Then
            線始点X = 点9X
            線始点Y = 点9Y
            線始点Z = 点9Z
            線終点X = 点10X
            線終点Y = 点10Y
            線終点Z = 点10Z
            補助点1X = 回転9X
            補助点1Y = 回転9Y
            補助点1Z = 回転9Z
            補助点2X = 回転10X

            補助点2Y = 回転10Y
            補助点2Z = 回転10Z
            ' The tooth-direction line is moved along world Z, after the matrix, by TextBox17 ×
            ' モジュール, and the move is negated when らせん角 is 2. For example, text "0.5" with モジュール 2
            ' moves both ends by 1.0, or by −1.0. Text that is empty or not a number is read as 0,
            ' so no move is made. The design value of 補正量 is
            ' put back afterwards, so the shift applies to these two endpoints only. 歯面基準Ｂ draws
            ' this line without the shift.
            If コマンド表示 = 1 Or 基準表示 = 1 Then
                ' 一時補正量 keeps the design-array value while 補正量 holds the shift. Because the value
                ' is restored before the block ends, the 点11–点12 block below starts from the
                ' design value again and computes its own shift.
                Dim 一時補正量 As Double
                一時補正量 = 補正量
                ' TryParse reads the text with the current culture's number format, so the decimal
                ' separator depends on system settings. On failure it writes 0 into 補正量, which
                ' also discards the design value until the restore.
                Double.TryParse(設計諸元設計.Instance.TextBox17.Text, 補正量)
                補正量 = モジュール * 補正量
                ' Only the exact value 2 negates the shift, and any other らせん角, including 0 and 1,
                ' leaves it positive. For example, with TextBox17 "0.5" in a culture using '.' and
                ' モジュール 2, らせん角 2 moves both ends to Z − 1.0.
                If らせん角 = 2 Then
                    補正量 = -補正量
                End If
                線始点Z = 線始点Z + 補正量
                線終点Z = 線終点Z + 補正量
                補正量 = 一時補正量
            End If
            ' RadioButton34 is checked after the shift has been applied, just before the array is
            ' built and sent.
            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True


            Dim 要素名() As Double
            ' This is a new zero-filled array for this line. Only slots 0–5 and 7 are set, so slot
            ' 8, which is 1 for the outline edges, stays 0 here.
            ReDim 要素名(30)
            要素名(0) = 線始点X
            要素名(1) = 線始点Y
            要素名(2) = 線始点Z
            要素名(3) = 線終点X
            要素名(4) = 線終点Y
            要素名(5) = 線終点Z
            要素名(7) = 4
            図解析図.Instance.線画(要素名)
            ' Paired with the check before the call, so RadioButton42 is the last button this
            ' block sets.
            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
        End If


        ' CheckBox19 sends the perpendicular 点11–点12 line. It gets slot 7 = 1 like the outline
        ' edges, but slot 8 is left at 0.
        If HomeDetailSettingsForm.Instance.CheckBox19.Checked = True Then
            線始点X = 点11X
            線始点Y = 点11Y
            線始点Z = 点11Z
            線終点X = 点12X
            線終点Y = 点12Y
            線終点Z = 点12Z
            補助点1X = 回転11X
            補助点1Y = 回転11Y
            補助点1Z = 回転11Z
            補助点2X = 回転12X

            補助点2Y = 回転12Y
            補助点2Z = 回転12Z
            ' Applies the same TextBox17 × モジュール shift as for the 点9–点10 line, here to the 点11–点12
            ' line.
            If コマンド表示 = 1 Or 基準表示 = 1 Then
                ' Saves the design value again, independently of the 点9–点10 block, so running
                ' either block alone gives the same shift.
                Dim 一時補正量 As Double
                一時補正量 = 補正量
                ' Same parse as for the other line. With empty or non-numeric text the shift is 0,
                ' and the line keeps its transformed Z.
                Double.TryParse(設計諸元設計.Instance.TextBox17.Text, 補正量)
                補正量 = モジュール * 補正量
                ' Same sign rule as for 点9–点10. When both blocks run, both lines move the same
                ' distance in the same direction along world Z, and their crossing point moves
                ' with them.
                If らせん角 = 2 Then
                    補正量 = -補正量
                End If
                線始点Z = 線始点Z + 補正量
                線終点Z = 線終点Z + 補正量
                補正量 = 一時補正量
            End If

            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

            Dim 要素名() As Double
            ' New zero-filled array for this segment. Only the endpoints and slot 7 are written.
            ReDim 要素名(30)
            要素名(0) = 線始点X
            要素名(1) = 線始点Y
            要素名(2) = 線始点Z
            要素名(3) = 線終点X
            要素名(4) = 線終点Y
            要素名(5) = 線終点Z
            要素名(7) = 1
            図解析図.Instance.線画(要素名)
            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
        End If
        軸始点X = 基準点X - 30 * (基準点X - 方向点X) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸始点Y = 基準点Y - 30 * (基準点Y - 方向点Y) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸始点Z = 基準点Z - 30 * (基準点Z - 方向点Z) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸終点X = 基準点X + 30 * (基準点X - 方向点X) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸終点Y = 基準点Y + 30 * (基準点Y - 方向点Y) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸終点Z = 基準点Z + 30 * (基準点Z - 方向点Z) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))


        ' The axis endpoints computed above lie 30 units either side of 基準点, along the unit vector
        ' from 方向点 to 基準点, so the axis is always 60 long. For example, 基準点 (0, 0, 0) and 方向点 (0,
        ' 0, 10) give (0, 0, 30) to (0, 0, −30). They are not passed through 行列 or 原点. If 基準点
        ' equals 方向点 the length is 0 and every coordinate becomes NaN. When 対象歯方向 is 0, the
        ' 点13–点14 line is drawn instead and the axis is not used.
        If HomeDetailSettingsForm.Instance.CheckBox18.Checked = True Then
            '線

            If 対象歯方向 = 0 Then
                線始点X = 点13X
                線始点Y = 点13Y
                線始点Z = 点13Z
                線終点X = 点14X
                線終点Y = 点14Y
                線終点Z = 点14Z
                補助点1X = 回転13X
                補助点1Y = 回転13Y
                補助点1Z = 回転13Z

                補助点2X = 回転14X
                補助点2Y = 回転14Y
                補助点2Z = 回転14Z
                ' In the 対象歯方向 = 0 case, the 点13–点14 line runs along local Z from −h to +h at
                ' local Y = 基準点X·sin(圧力角). It is transformed like the square, so it stays parallel
                ' to the square's Y = ±h sides.
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                Dim 要素名() As Double
                ' Slot 7 = 1 as for the outline, with slot 8 left at 0.
                ReDim 要素名(30)
                要素名(0) = 線始点X
                要素名(1) = 線始点Y
                要素名(2) = 線始点Z
                要素名(3) = 線終点X
                要素名(4) = 線終点Y
                要素名(5) = 線終点Z
                要素名(7) = 1
                図解析図.Instance.線画(要素名)
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            Else
                ' Here RadioButton34 is checked before the array is built rather than just before
                ' the call. Building the array reads only local variables, so the order has no
                ' effect.
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                '線

                Dim 要素名() As Double
                ' Slot 7 is left at 0 for the axis, while the other lines send 1 here.
                ReDim 要素名(30)
                要素名(0) = 軸始点X
                要素名(1) = 軸始点Y
                要素名(2) = 軸始点Z
                要素名(3) = 軸終点X
                要素名(4) = 軸終点Y
                要素名(5) = 軸終点Z
                図解析図.Instance.線画(要素名)

                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            End If
        End If

        ' Only 円筒長さ (or 円錐長さ for the cone) sets the range that is sent, as ± half the length. For
        ' example, 円筒長さ 40 gives −20 to 20.
        If HomeDetailSettingsForm.Instance.CheckBox20.Checked = True Then
            '円柱

            If 対象歯方向 = 0 Then
                範囲下限 = -基準寸法 / 2
                範囲上限 = 基準寸法 / 2
                範囲下限 = -円筒長さ / 2
                範囲上限 = 円筒長さ / 2
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                ' Slots 0 and 2 stay 0 from the ReDim, and slot 1 is written as 0. The only
                ' geometry sent is therefore the slot 3 value and the range in slots 4–5.
                Dim 要素名() As Double
                ' Slot 3 carries 基準点X·cos(圧力角), so 50 at 20° gives 46.98. Slot 9 is 1 here and 2
                ' in 歯面基準Ｂ. Neither the cylinder nor the cone goes through 行列 or 原点.
                ReDim 要素名(30)
                要素名(1) = 0

                要素名(3) = 基準点X * Math.Cos(圧力角)
                要素名(4) = 範囲下限
                要素名(5) = 範囲上限
                色 = 0
                要素名(7) = 色

                要素名(9) = 1
                図解析図.Instance.円筒(要素名)
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            Else
                範囲下限 = 方向点Z
                範囲上限 = 20.0#
                範囲下限 = -円錐長さ / 2
                範囲上限 = 円錐長さ / 2
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                ' Slot 0 is design element 77, passed on unchanged. Slots 6 onward stay 0, so
                ' unlike the cylinder no slot 9 marker is sent.
                Dim 要素名() As Double
                ' For the cone, slot 0 is element 77 and slots 1–3 are 方向点 as read from elements
                ' 102–104.
                ReDim 要素名(30)
                要素名(0) = 諸元値77
                要素名(1) = 方向点X
                要素名(2) = 方向点Y
                要素名(3) = 方向点Z
                要素名(4) = 範囲下限
                要素名(5) = 範囲上限
                図解析図.Instance.円錐(要素名)
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            End If

        End If
        ' Leaves RadioButton34 checked when コマンド表示 is 1, replacing the RadioButton42 set after the
        ' last drawing call.
        If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True


    End Sub
    ''' <summary>
    ''' Draws the same reference geometry as 歯面基準 for gear 2: BuildGearParameters gives gear 2's
    ''' values in gear 2's frame, which 図解析図's 線画Ｂ, 円筒Ｂ and 円錐Ｂ map back into gear 1's.
    ''' Each drawing call is wrapped with RadioButton34 when either RadioButton34 or RadioButton40
    ''' was checked on entry. Button states are put back only at the
    ''' end, with no Finally, so an early Return or an exception in between leaves them changed,
    ''' including the swapped hand.
    ''' </summary>
    Sub 歯面基準Ｂ()
        ' Set only from RadioButton34 here. RadioButton40 is not forced into RadioButton34 as in
        ' 歯面基準, but is tracked separately through 基準表示.
        Dim コマンド表示 As Double
        ' Unlike in 歯面基準, this flag is actually set, from RadioButton40. Every drawing call below
        ' tests it alongside コマンド表示.
        Dim 基準表示 As Double
        ' Set to 1 when RadioButton55 on 設定歯車設定 is checked. Both the hand swap and its restore
        ' depend on it.
        Dim らせん As Double
        ' 右ねじれ and 左ねじれ record RadioButton36 and RadioButton35 on entry. The restore at the end
        ' uses these saved flags, so later changes to the buttons do not alter what is put back.
        Dim 右ねじれ As Double
        Dim 左ねじれ As Double
        Dim 線始点X, 線始点Y, 線始点Z As Double
        Dim 線終点X, 線終点Y, 線終点Z As Double
        Dim 補助点1X, 補助点1Y, 補助点1Z As Double
        Dim 補助点2X, 補助点2Y, 補助点2Z As Double

        ' All five flags are read before this method writes any button, so none of the reads sees
        ' the method's own changes.
        If 設定表示設定.Instance.RadioButton34.Checked Then コマンド表示 = 1
        If 設定表示設定.Instance.RadioButton40.Checked Then 基準表示 = 1
        If 設定歯車設定.Instance.RadioButton55.Checked Then らせん = 1
        If 設定歯車設定.Instance.RadioButton36.Checked Then 右ねじれ = 1
        If 設定歯車設定.Instance.RadioButton35.Checked Then 左ねじれ = 1

        ' Both hand flags were captured before either write, so checking RadioButton35 here does
        ' not make the next line switch it back. Right and left hand are swapped exactly once
        ' while RadioButton55 is checked, and the end of this method restores the original hand.
        If らせん = 1 And 右ねじれ = 1 Then 設定歯車設定.Instance.RadioButton35.Checked = True
        ' If RadioButton55 was not checked, or neither hand button was, no hand button is written
        ' here. In that case none is written back at the end either.
        If らせん = 1 And 左ねじれ = 1 Then 設定歯車設定.Instance.RadioButton36.Checked = True

        ' As in 歯面基準, these Integer variables round their Double sources half to even. A NaN or
        ' out-of-range value throws OverflowException.
        Dim コマンド設定, 表示解析, 歯数一歯幅, 歯数有, 座標表示, 材料定数表示, 画面位置, パラメータ入力表示 As Integer
        Dim 座標計算基準, 解析モデル, 歯厚計算表示, 歯底表示, 平均表示, ＭＴ軸形状寸法表示, 印字範囲表示, 座標計算表示, 座標計算逆表示 As Double
        Dim 負荷条件表示, 材料条件表示, 解析結果表示, 歯形修整表示, 端面修整表示, 下面表示左, 上面表示右, 線図表示上, 面図表示下 As Double
        Dim 歯車設定表示, 諸元確認表示, 要目表表示, 測定点設定表示, ファイル出力, ファイル出力表示, ファイル読込, ファイル読込表示, 動力 As Double
        Dim 表示値34, 表示値35, 表示値36, 表示値37, 表示値38, 表示値39, 表示値40, 表示値41, 表示値42, 表示値43, 表示値44, 表示値45, 表示値46, 表示値47 As Double
        Dim 座標計算フラグ, 逆計算フラグ, 線図フラグ, 面図フラグ, 歯車設定フラグ, 諸元確認フラグ As Double

        Dim 押圧力値設定 As Double
        Dim 座標基本点表示 As Double
        Dim 歯車設定, らせん角, モジュール, 設定圧力角, 有効歯幅, 設定ねじれ角, ずれ量, 歯厚, 直径 As Double

        ' Read from the gear 2 array, so 基準寸法, ねじれ角 and 圧力角 here are gear 2's values. The square,
        ' the rotations and the tilted lines below are sized and turned by them.
        Dim 基準寸法, 歯車, 補正量, ねじれ角, 圧力角 As Double
        Dim 基準点X, 基準点Y, 基準点Z As Double
        Dim 方向点X, 方向点Y, 方向点Z As Double
        Dim 原点X, 原点Y, 原点Z As Double
        Dim 行列11, 行列12, 行列13, 行列21, 行列22, 行列23, 行列31, 行列32, 行列33 As Double
        Dim 円筒長さ, 円錐長さ, 対象歯方向 As Double
        Dim 諸元値2, 諸元値3, 諸元値4, 諸元値12, 諸元値15, 諸元値16, 諸元値20 As Double
        Dim 諸元値33, 諸元値34, 諸元値35, 諸元値36, 諸元値37, 諸元値38, 諸元値39, 諸元値40, 諸元値41, 諸元値42, 諸元値43, 諸元値44, 諸元値45, 諸元値46 As Double
        Dim 諸元値52, 諸元値53, 諸元値54, 諸元値55, 諸元値56, 諸元値57, 諸元値67, 諸元値68, 諸元値69, 諸元値71, 諸元値72, 諸元値73, 諸元値77 As Double
        Dim 諸元値81, 諸元値82, 諸元値83, 諸元値84, 諸元値86, 諸元値87, 諸元値88, 諸元値89, 諸元値90, 諸元値91, 諸元値92, 諸元値96, 諸元値97, 諸元値98 As Double
        Dim 諸元値105, 諸元値106, 諸元値107, 諸元値108, 諸元値109, 諸元値110, 諸元値113, 諸元値115, 諸元値116, 諸元値117, 諸元値118, 諸元値119 As Double
        Dim 諸元値120, 諸元値121, 諸元値122, 諸元値123, 諸元値124, 諸元値125, 諸元値126, 諸元値127, 諸元値128, 諸元値129, 諸元値130, 諸元値131, 諸元値132 As Double
        Dim 諸元値134, 諸元値135, 諸元値136, 諸元値137, 諸元値138, 諸元値139, 諸元値140, 諸元値141, 諸元値142, 諸元値143, 諸元値144, 諸元値145, 諸元値148, 諸元値149, 諸元値154, 諸元値155 As Double
        Dim 諸元値204, 諸元値205, 諸元値206, 諸元値211, 諸元値212, 諸元値213, 諸元値214, 諸元値215, 諸元値216, 諸元値219 As Double
        Dim 諸元値220, 諸元値221, 諸元値222, 諸元値223, 諸元値224, 諸元値225, 諸元値226, 諸元値227, 諸元値228, 諸元値229 As Double
        Dim 諸元値230, 諸元値231, 諸元値232, 諸元値233, 諸元値234, 諸元値235, 諸元値236, 諸元値237, 諸元値238, 諸元値239 As Double
        Dim 諸元値240, 諸元値241, 諸元値242, 諸元値243, 諸元値244, 諸元値245, 諸元値246, 諸元値247, 諸元値248, 諸元値249 As Double
        Dim 諸元値250, 諸元値254, 諸元値255, 諸元値260, 諸元値261 As Double

        ' 係数 and offsets are fixed as in 歯面基準. Gear 2's square is therefore also centred on its
        ' local origin, with side 基準寸法 taken from the gear 2 array.
        Dim 係数1, 係数2, 係数3 As Double
        Dim オフセットX, オフセットY, オフセットZ As Double
        Dim 寸法Y, 寸法Z As Double
        Dim 換算ねじれ角 As Double
        ' Each 点 again holds local and then world coordinates. Here 行列 and 原点 come from the gear 2
        ' array, so the world values are in gear 2's frame.
        Dim 点1X, 点1Y, 点1Z, 点2X, 点2Y, 点2Z, 点3X, 点3Y, 点3Z, 点4X, 点4Y, 点4Z, 点5X, 点5Y, 点5Z As Double
        Dim 点6X, 点6Y, 点6Z, 点7X, 点7Y, 点7Z, 点8X, 点8Y, 点8Z, 点9X, 点9Y, 点9Z, 点10X, 点10Y, 点10Z As Double
        Dim 点11X, 点11Y, 点11Z, 点12X, 点12Y, 点12Z, 点13X, 点13Y, 点13Z, 点14X, 点14Y, 点14Z As Double
        Dim 回転1X, 回転1Y, 回転1Z, 回転2X, 回転2Y, 回転2Z, 回転3X, 回転3Y, 回転3Z, 回転4X, 回転4Y, 回転4Z, 回転5X, 回転5Y, 回転5Z As Double
        Dim 回転6X, 回転6Y, 回転6Z, 回転7X, 回転7Y, 回転7Z, 回転8X, 回転8Y, 回転8Z, 回転9X, 回転9Y, 回転9Z, 回転10X, 回転10Y, 回転10Z As Double
        Dim 回転11X, 回転11Y, 回転11Z, 回転12X, 回転12Y, 回転12Z, 回転13X, 回転13Y, 回転13Z, 回転14X, 回転14Y, 回転14Z As Double
        ' The axis uses gear 2's 基準点 and 方向点. For example, 基準点 (0, 0, 5) and 方向点 (0, 0, 0) give
        ' (0, 0, −25) to (0, 0, 35).
        Dim 軸始点X, 軸始点Y, 軸始点Z, 軸終点X, 軸終点Y, 軸終点Z As Double
        ' For example, 円筒長さ 25 in the gear 2 array sends −12.5 and 12.5 for the cylinder.
        Dim 範囲下限, 範囲上限 As Double
        Dim 色 As Integer

        Dim 円周率 As Double = 3.14159265358979

        Dim パラメータNo() As Double
        ' As in 歯面基準, the returned array replaces this one and must hold at least 31 elements,
        ' since indices 5 and 30 are read.
        ReDim パラメータNo(60)
        パラメータNo = ホーム.Instance.解析設定()


        押圧力値設定 = パラメータNo(5)

        座標基本点表示 = パラメータNo(30)


        Dim 歯車設定No() As Double

        ' Replaced by the returned array, which must hold at least 25 elements because index 24 is
        ' read.
        ReDim 歯車設定No(60)
        歯車設定No = 設定歯車設定.Instance.歯車設定()



        歯車設定 = 歯車設定No(1)
        らせん角 = 歯車設定No(11)
        モジュール = 歯車設定No(12)
        設定圧力角 = 歯車設定No(13)
        有効歯幅 = 歯車設定No(14)
        設定ねじれ角 = 歯車設定No(21)
        ずれ量 = 歯車設定No(22)
        歯厚 = 歯車設定No(23)
        直径 = 歯車設定No(24)


        Dim 表示設定() As Double
        ' Replaced by the returned array. Indices up to 49 are read, so it needs at least 50
        ' elements.
        ReDim 表示設定(60)
        表示設定 = 設定表示設定.Instance.表示設定()

        コマンド設定 = 表示設定(48)
        表示解析 = 表示設定(1)
        歯数一歯幅 = 表示設定(2)
        歯数有 = 表示設定(3)
        座標計算基準 = 表示設定(4)
        座標表示 = 表示設定(5)
        解析モデル = 表示設定(6)
        歯厚計算表示 = 表示設定(7)
        歯底表示 = 表示設定(8)
        平均表示 = 表示設定(9)
        ＭＴ軸形状寸法表示 = 表示設定(10)
        材料定数表示 = 表示設定(11)
        印字範囲表示 = 表示設定(12)
        座標計算表示 = 表示設定(13)
        座標計算逆表示 = 表示設定(49)
        画面位置 = 表示設定(14)
        パラメータ入力表示 = 表示設定(15)
        負荷条件表示 = 表示設定(16)
        材料条件表示 = 表示設定(17)
        解析結果表示 = 表示設定(18)
        歯形修整表示 = 表示設定(19)
        端面修整表示 = 表示設定(20)
        下面表示左 = 表示設定(21)
        上面表示右 = 表示設定(22)
        線図表示上 = 表示設定(23)
        面図表示下 = 表示設定(24)
        歯車設定表示 = 表示設定(25)
        諸元確認表示 = 表示設定(26)
        要目表表示 = 表示設定(27)
        測定点設定表示 = 表示設定(28)
        ファイル出力 = 表示設定(29)
        ファイル出力表示 = 表示設定(30)
        ファイル読込 = 表示設定(31)
        ファイル読込表示 = 表示設定(32)
        動力 = 表示設定(33)
        表示値34 = 表示設定(34)
        表示値35 = 表示設定(35)
        表示値36 = 表示設定(36)
        表示値37 = 表示設定(37)
        表示値38 = 表示設定(38)
        表示値39 = 表示設定(39)
        表示値40 = 表示設定(40)
        表示値41 = 表示設定(41)
        表示値42 = 表示設定(42)
        表示値43 = 表示設定(43)
        表示値44 = 表示設定(44)
        表示値45 = 表示設定(45)
        表示値46 = 表示設定(46)

        表示値47 = 表示設定(47)
        座標計算フラグ = 座標計算表示
        逆計算フラグ = 座標計算逆表示
        線図フラグ = 線図表示上
        面図フラグ = 面図表示下
        歯車設定フラグ = 歯車設定表示
        諸元確認フラグ = 諸元確認表示


        Dim 諸元設計No() As Double

        ' BuildGearParameters replaces this array and must return at least 269 elements. The
        ' indices are read with the same map as in 歯面基準, so later reads again win, leaving 対象歯方向
        ' at element 101 and 方向点 at elements 102–104.
        ReDim 諸元設計No(300)
        諸元設計No = 設計諸元設計.Instance.BuildGearParameters()

        基準寸法 = 諸元設計No(11)

        歯車 = 諸元設計No(1)
        諸元値3 = 諸元設計No(3)
        諸元値4 = 諸元設計No(4)
        諸元値12 = 諸元設計No(12)
        補正量 = 諸元設計No(13)
        ねじれ角 = 諸元設計No(14)
        諸元値15 = 諸元設計No(15)
        諸元値16 = 諸元設計No(16)
        基準点X = 諸元設計No(17)
        基準点Y = 諸元設計No(18)
        基準点Z = 諸元設計No(19)
        諸元値20 = 諸元設計No(20)
        諸元値2 = 諸元設計No(2)
        円筒長さ = 諸元設計No(31)
        円錐長さ = 諸元設計No(32)
        諸元値33 = 諸元設計No(33)
        諸元値34 = 諸元設計No(34)
        諸元値35 = 諸元設計No(35)
        諸元値36 = 諸元設計No(36)
        諸元値37 = 諸元設計No(37)
        諸元値38 = 諸元設計No(38)
        諸元値41 = 諸元設計No(41)
        諸元値42 = 諸元設計No(42)
        諸元値43 = 諸元設計No(43)
        諸元値44 = 諸元設計No(44)
        諸元値45 = 諸元設計No(45)
        諸元値46 = 諸元設計No(46)
        諸元値39 = 諸元設計No(39)
        諸元値40 = 諸元設計No(40)
        諸元値52 = 諸元設計No(52)
        圧力角 = 諸元設計No(99)
        諸元値53 = 諸元設計No(53)
        諸元値54 = 諸元設計No(54)
        諸元値55 = 諸元設計No(55)
        行列11 = 諸元設計No(58)
        行列21 = 諸元設計No(59)
        行列31 = 諸元設計No(60)
        行列12 = 諸元設計No(61)
        行列22 = 諸元設計No(62)
        行列32 = 諸元設計No(63)
        行列13 = 諸元設計No(64)
        行列23 = 諸元設計No(65)
        行列33 = 諸元設計No(66)
        原点X = 諸元設計No(93)
        原点Y = 諸元設計No(94)
        原点Z = 諸元設計No(95)
        諸元値96 = 諸元設計No(96)
        諸元値97 = 諸元設計No(97)
        諸元値98 = 諸元設計No(98)

        諸元値67 = 諸元設計No(67)
        諸元値68 = 諸元設計No(68)
        諸元値69 = 諸元設計No(69)

        諸元値73 = 諸元設計No(73)
        諸元値71 = 諸元設計No(71)
        諸元値72 = 諸元設計No(72)
        諸元値56 = 諸元設計No(56)
        諸元値57 = 諸元設計No(57)
        諸元値77 = 諸元設計No(77)
        方向点X = 諸元設計No(78)
        方向点Y = 諸元設計No(79)
        方向点Z = 諸元設計No(80)
        諸元値81 = 諸元設計No(81)
        諸元値82 = 諸元設計No(82)
        諸元値83 = 諸元設計No(83)
        諸元値84 = 諸元設計No(84)
        対象歯方向 = 諸元設計No(85)
        諸元値86 = 諸元設計No(86)
        諸元値87 = 諸元設計No(87)
        諸元値88 = 諸元設計No(88)
        諸元値89 = 諸元設計No(89)
        諸元値90 = 諸元設計No(90)
        諸元値91 = 諸元設計No(91)
        諸元値92 = 諸元設計No(92)
        対象歯方向 = 諸元設計No(101)
        方向点X = 諸元設計No(102)
        方向点Y = 諸元設計No(103)
        方向点Z = 諸元設計No(104)
        諸元値105 = 諸元設計No(105)
        諸元値106 = 諸元設計No(106)
        諸元値107 = 諸元設計No(107)
        諸元値108 = 諸元設計No(108)
        諸元値109 = 諸元設計No(109)
        諸元値110 = 諸元設計No(110)
        諸元値33 = 諸元設計No(111)
        諸元値34 = 諸元設計No(112)
        諸元値113 = 諸元設計No(113)
        諸元値115 = 諸元設計No(115)
        諸元値116 = 諸元設計No(116)
        諸元値117 = 諸元設計No(117)
        諸元値118 = 諸元設計No(118)
        諸元値119 = 諸元設計No(119)
        諸元値120 = 諸元設計No(120)
        諸元値121 = 諸元設計No(121)
        諸元値122 = 諸元設計No(122)
        諸元値123 = 諸元設計No(123)
        諸元値124 = 諸元設計No(124)
        諸元値125 = 諸元設計No(125)
        諸元値126 = 諸元設計No(126)
        諸元値127 = 諸元設計No(127)
        諸元値128 = 諸元設計No(128)
        諸元値129 = 諸元設計No(129)
        諸元値130 = 諸元設計No(130)
        諸元値131 = 諸元設計No(131)
        諸元値132 = 諸元設計No(132)
        諸元値145 = 諸元設計No(123)
        諸元値134 = 諸元設計No(134)
        諸元値135 = 諸元設計No(135)
        諸元値136 = 諸元設計No(136)
        諸元値137 = 諸元設計No(137)
        諸元値138 = 諸元設計No(138)
        諸元値139 = 諸元設計No(139)
        諸元値140 = 諸元設計No(140)
        諸元値141 = 諸元設計No(141)
        諸元値142 = 諸元設計No(142)
        諸元値143 = 諸元設計No(143)
        諸元値144 = 諸元設計No(144)
        諸元値145 = 諸元設計No(145)
        諸元値134 = 諸元設計No(146)
        諸元値135 = 諸元設計No(147)
        諸元値148 = 諸元設計No(148)
        諸元値149 = 諸元設計No(149)
        諸元値144 = 諸元設計No(150)
        諸元値131 = 諸元設計No(151)
        諸元値132 = 諸元設計No(152)
        諸元値140 = 諸元設計No(153)
        諸元値154 = 諸元設計No(154)
        諸元値155 = 諸元設計No(155)
        諸元値155 = 諸元設計No(156)
        諸元値140 = 諸元設計No(157)
        諸元値135 = 諸元設計No(158)
        諸元値135 = 諸元設計No(159)
        諸元値148 = 諸元設計No(160)
        諸元値140 = 諸元設計No(161)
        諸元値154 = 諸元設計No(162)
        諸元値204 = 諸元設計No(204)
        諸元値205 = 諸元設計No(205)
        諸元値206 = 諸元設計No(206)
        諸元値89 = 諸元設計No(207)
        諸元値82 = 諸元設計No(208)
        諸元値83 = 諸元設計No(209)
        諸元値84 = 諸元設計No(210)
        諸元値211 = 諸元設計No(211)
        諸元値212 = 諸元設計No(212)
        諸元値213 = 諸元設計No(213)
        諸元値214 = 諸元設計No(214)
        諸元値215 = 諸元設計No(215)
        諸元値216 = 諸元設計No(216)
        諸元値35 = 諸元設計No(217)
        諸元値36 = 諸元設計No(218)
        諸元値219 = 諸元設計No(219)
        諸元値220 = 諸元設計No(220)
        諸元値221 = 諸元設計No(221)
        諸元値222 = 諸元設計No(222)
        諸元値223 = 諸元設計No(223)
        諸元値224 = 諸元設計No(224)
        諸元値225 = 諸元設計No(225)

        諸元値226 = 諸元設計No(226)
        諸元値227 = 諸元設計No(227)
        諸元値228 = 諸元設計No(228)
        諸元値229 = 諸元設計No(229)
        諸元値230 = 諸元設計No(230)
        諸元値231 = 諸元設計No(231)
        諸元値232 = 諸元設計No(232)
        諸元値233 = 諸元設計No(233)
        諸元値234 = 諸元設計No(234)
        諸元値235 = 諸元設計No(235)
        諸元値236 = 諸元設計No(236)
        諸元値237 = 諸元設計No(237)
        諸元値238 = 諸元設計No(238)
        諸元値239 = 諸元設計No(239)
        諸元値240 = 諸元設計No(240)
        諸元値241 = 諸元設計No(241)
        諸元値242 = 諸元設計No(242)
        諸元値243 = 諸元設計No(243)
        諸元値244 = 諸元設計No(244)
        諸元値245 = 諸元設計No(245)
        諸元値246 = 諸元設計No(246)
        諸元値247 = 諸元設計No(247)
        諸元値248 = 諸元設計No(248)
        諸元値249 = 諸元設計No(249)
        諸元値250 = 諸元設計No(250)
        諸元値239 = 諸元設計No(251)
        諸元値240 = 諸元設計No(252)
        諸元値241 = 諸元設計No(253)
        諸元値254 = 諸元設計No(254)
        諸元値255 = 諸元設計No(255)
        諸元値250 = 諸元設計No(256)
        諸元値237 = 諸元設計No(257)
        諸元値238 = 諸元設計No(258)
        諸元値246 = 諸元設計No(259)
        諸元値260 = 諸元設計No(260)
        諸元値261 = 諸元設計No(261)
        諸元値261 = 諸元設計No(262)
        諸元値246 = 諸元設計No(263)
        諸元値241 = 諸元設計No(264)
        諸元値241 = 諸元設計No(265)
        諸元値254 = 諸元設計No(266)
        諸元値246 = 諸元設計No(267)
        諸元値260 = 諸元設計No(268)


        係数1 = 1.0#
        係数2 = 1.0#
        係数3 = 1.0#


        オフセットX = 0
        オフセットY = 0
        オフセットZ = 0
        寸法Z = 基準寸法
        寸法Y = 基準寸法

        点1X = オフセットX
        点1Y = オフセットY
        点1Z = 係数3 * 寸法Z / 2 + オフセットZ
        点2X = オフセットX
        点2Y = -(係数2 * 寸法Y / 2) + オフセットY
        点2Z = 係数3 * 寸法Z / 2 + オフセットZ
        点3X = オフセットX
        点3Y = -(係数2 * 寸法Y / 2) + オフセットY
        点3Z = オフセットZ
        点4X = オフセットX
        点4Y = -(係数2 * 寸法Y / 2) + オフセットY
        点4Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点5X = オフセットX
        点5Y = オフセットY
        点5Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点6X = オフセットX
        点6Y = 係数2 * 寸法Y / 2 + オフセットY
        点6Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点7X = オフセットX
        点7Y = 係数2 * 寸法Y / 2 + オフセットY
        点7Z = オフセットZ
        点8X = オフセットX
        点8Y = 係数2 * 寸法Y / 2 + オフセットY
        点8Z = 係数3 * 寸法Z / 2 + オフセットZ

        換算ねじれ角 = Math.Atan(Math.Tan(ねじれ角) * Math.Cos(圧力角))

        点9X = オフセットX
        点9Y = 係数2 * 寸法Y / 2 + オフセットY
        点9Z = -(係数3 * (寸法Y / 2) * Math.Tan(換算ねじれ角)) + オフセットZ
        点10X = オフセットX
        点10Y = -(係数2 * 寸法Y / 2) + オフセットY
        点10Z = 係数3 * (寸法Y / 2) * Math.Tan(換算ねじれ角) + オフセットZ
        点11X = オフセットX
        点11Y = -(係数2 * (寸法Z / 2) * Math.Tan(換算ねじれ角)) + オフセットY
        点11Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点12X = オフセットX
        点12Y = 係数2 * (寸法Z / 2) * Math.Tan(換算ねじれ角) + オフセットY
        点12Z = 係数3 * 寸法Z / 2 + オフセットZ
        点13X = オフセットX
        点13Y = 係数2 * 基準点X * Math.Sin(圧力角) + オフセットY
        点13Z = -(係数3 * 寸法Z / 2) + オフセットZ
        点14X = オフセットX
        点14Y = 係数2 * 基準点X * Math.Sin(圧力角) + オフセットY
        点14Z = 係数3 * 寸法Z / 2 + オフセットZ
        回転1X = 点1X * Math.Cos(圧力角) - 点1Y * Math.Sin(圧力角)
        回転1Y = (点1X * Math.Sin(圧力角) + 点1Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点1Z * Math.Sin(ねじれ角)
        回転1Z = (点1X * Math.Sin(圧力角) + 点1Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点1Z * Math.Cos(ねじれ角)
        回転2X = 点2X * Math.Cos(圧力角) - 点2Y * Math.Sin(圧力角)
        回転2Y = (点2X * Math.Sin(圧力角) + 点2Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点2Z * Math.Sin(ねじれ角)
        回転2Z = (点2X * Math.Sin(圧力角) + 点2Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点2Z * Math.Cos(ねじれ角)
        回転3X = 点3X * Math.Cos(圧力角) - 点3Y * Math.Sin(圧力角)
        回転3Y = (点3X * Math.Sin(圧力角) + 点3Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点3Z * Math.Sin(ねじれ角)
        回転3Z = (点3X * Math.Sin(圧力角) + 点3Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点3Z * Math.Cos(ねじれ角)
        回転4X = 点4X * Math.Cos(圧力角) - 点4Y * Math.Sin(圧力角)
        回転4Y = (点4X * Math.Sin(圧力角) + 点4Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点4Z * Math.Sin(ねじれ角)
        回転4Z = (点4X * Math.Sin(圧力角) + 点4Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点4Z * Math.Cos(ねじれ角)
        回転5X = 点5X * Math.Cos(圧力角) - 点5Y * Math.Sin(圧力角)
        回転5Y = (点5X * Math.Sin(圧力角) + 点5Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点5Z * Math.Sin(ねじれ角)
        回転5Z = (点5X * Math.Sin(圧力角) + 点5Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点5Z * Math.Cos(ねじれ角)
        回転6X = 点6X * Math.Cos(圧力角) - 点6Y * Math.Sin(圧力角)
        回転6Y = (点6X * Math.Sin(圧力角) + 点6Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点6Z * Math.Sin(ねじれ角)
        回転6Z = (点6X * Math.Sin(圧力角) + 点6Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点6Z * Math.Cos(ねじれ角)
        回転7X = 点7X * Math.Cos(圧力角) - 点7Y * Math.Sin(圧力角)
        回転7Y = (点7X * Math.Sin(圧力角) + 点7Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点7Z * Math.Sin(ねじれ角)
        回転7Z = (点7X * Math.Sin(圧力角) + 点7Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点7Z * Math.Cos(ねじれ角)
        回転8X = 点8X * Math.Cos(圧力角) - 点8Y * Math.Sin(圧力角)
        回転8Y = (点8X * Math.Sin(圧力角) + 点8Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点8Z * Math.Sin(ねじれ角)
        回転8Z = (点8X * Math.Sin(圧力角) + 点8Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点8Z * Math.Cos(ねじれ角)
        回転9X = 点9X * Math.Cos(圧力角) - 点9Y * Math.Sin(圧力角)
        回転9Y = (点9X * Math.Sin(圧力角) + 点9Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点9Z * Math.Sin(ねじれ角)
        回転9Z = (点9X * Math.Sin(圧力角) + 点9Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点9Z * Math.Cos(ねじれ角)

        回転10X = 点10X * Math.Cos(圧力角) - 点10Y * Math.Sin(圧力角)
        回転10Y = (点10X * Math.Sin(圧力角) + 点10Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点10Z * Math.Sin(ねじれ角)
        回転10Z = (点10X * Math.Sin(圧力角) + 点10Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点10Z * Math.Cos(ねじれ角)
        回転11X = 点11X * Math.Cos(圧力角) - 点11Y * Math.Sin(圧力角)
        回転11Y = (点11X * Math.Sin(圧力角) + 点11Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点11Z * Math.Sin(ねじれ角)
        回転11Z = (点11X * Math.Sin(圧力角) + 点11Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点11Z * Math.Cos(ねじれ角)
        回転12X = 点12X * Math.Cos(圧力角) - 点12Y * Math.Sin(圧力角)
        回転12Y = (点12X * Math.Sin(圧力角) + 点12Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点12Z * Math.Sin(ねじれ角)
        回転12Z = (点12X * Math.Sin(圧力角) + 点12Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点12Z * Math.Cos(ねじれ角)

        回転13X = 点13X * Math.Cos(圧力角) - 点13Y * Math.Sin(圧力角)
        回転13Y = (点13X * Math.Sin(圧力角) + 点13Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点13Z * Math.Sin(ねじれ角)
        回転13Z = (点13X * Math.Sin(圧力角) + 点13Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点13Z * Math.Cos(ねじれ角)
        回転14X = 点14X * Math.Cos(圧力角) - 点14Y * Math.Sin(圧力角)
        回転14Y = (点14X * Math.Sin(圧力角) + 点14Y * Math.Cos(圧力角)) * Math.Cos(ねじれ角) - 点14Z * Math.Sin(ねじれ角)
        回転14Z = (点14X * Math.Sin(圧力角) + 点14Y * Math.Cos(圧力角)) * Math.Sin(ねじれ角) + 点14Z * Math.Cos(ねじれ角)
        点1X = 行列11 * 回転1X + 行列12 * 回転1Y + 行列13 * 回転1Z + 原点X
        点1Y = 行列21 * 回転1X + 行列22 * 回転1Y + 行列23 * 回転1Z + 原点Y
        点1Z = 行列31 * 回転1X + 行列32 * 回転1Y + 行列33 * 回転1Z + 原点Z
        点2X = 行列11 * 回転2X + 行列12 * 回転2Y + 行列13 * 回転2Z + 原点X
        点2Y = 行列21 * 回転2X + 行列22 * 回転2Y + 行列23 * 回転2Z + 原点Y
        点2Z = 行列31 * 回転2X + 行列32 * 回転2Y + 行列33 * 回転2Z + 原点Z
        点3X = 行列11 * 回転3X + 行列12 * 回転3Y + 行列13 * 回転3Z + 原点X
        点3Y = 行列21 * 回転3X + 行列22 * 回転3Y + 行列23 * 回転3Z + 原点Y
        点3Z = 行列31 * 回転3X + 行列32 * 回転3Y + 行列33 * 回転3Z + 原点Z
        点4X = 行列11 * 回転4X + 行列12 * 回転4Y + 行列13 * 回転4Z + 原点X
        点4Y = 行列21 * 回転4X + 行列22 * 回転4Y + 行列23 * 回転4Z + 原点Y
        点4Z = 行列31 * 回転4X + 行列32 * 回転4Y + 行列33 * 回転4Z + 原点Z
        点5X = 行列11 * 回転5X + 行列12 * 回転5Y + 行列13 * 回転5Z + 原点X
        点5Y = 行列21 * 回転5X + 行列22 * 回転5Y + 行列23 * 回転5Z + 原点Y
        点5Z = 行列31 * 回転5X + 行列32 * 回転5Y + 行列33 * 回転5Z + 原点Z
        点6X = 行列11 * 回転6X + 行列12 * 回転6Y + 行列13 * 回転6Z + 原点X
        点6Y = 行列21 * 回転6X + 行列22 * 回転6Y + 行列23 * 回転6Z + 原点Y
        点6Z = 行列31 * 回転6X + 行列32 * 回転6Y + 行列33 * 回転6Z + 原点Z
        点7X = 行列11 * 回転7X + 行列12 * 回転7Y + 行列13 * 回転7Z + 原点X
        点7Y = 行列21 * 回転7X + 行列22 * 回転7Y + 行列23 * 回転7Z + 原点Y
        点7Z = 行列31 * 回転7X + 行列32 * 回転7Y + 行列33 * 回転7Z + 原点Z
        点8X = 行列11 * 回転8X + 行列12 * 回転8Y + 行列13 * 回転8Z + 原点X
        点8Y = 行列21 * 回転8X + 行列22 * 回転8Y + 行列23 * 回転8Z + 原点Y
        点8Z = 行列31 * 回転8X + 行列32 * 回転8Y + 行列33 * 回転8Z + 原点Z
        点9X = 行列11 * 回転9X + 行列12 * 回転9Y + 行列13 * 回転9Z + 原点X
        点9Y = 行列21 * 回転9X + 行列22 * 回転9Y + 行列23 * 回転9Z + 原点Y
        点9Z = 行列31 * 回転9X + 行列32 * 回転9Y + 行列33 * 回転9Z + 原点Z
        点10X = 行列11 * 回転10X + 行列12 * 回転10Y + 行列13 * 回転10Z + 原点X
        点10Y = 行列21 * 回転10X + 行列22 * 回転10Y + 行列23 * 回転10Z + 原点Y
        点10Z = 行列31 * 回転10X + 行列32 * 回転10Y + 行列33 * 回転10Z + 原点Z
        点11X = 行列11 * 回転11X + 行列12 * 回転11Y + 行列13 * 回転11Z + 原点X
        点11Y = 行列21 * 回転11X + 行列22 * 回転11Y + 行列23 * 回転11Z + 原点Y
        点11Z = 行列31 * 回転11X + 行列32 * 回転11Y + 行列33 * 回転11Z + 原点Z
        点12X = 行列11 * 回転12X + 行列12 * 回転12Y + 行列13 * 回転12Z + 原点X
        点12Y = 行列21 * 回転12X + 行列22 * 回転12Y + 行列23 * 回転12Z + 原点Y
        点12Z = 行列31 * 回転12X + 行列32 * 回転12Y + 行列33 * 回転12Z + 原点Z
        点13X = 行列11 * 回転13X + 行列12 * 回転13Y + 行列13 * 回転13Z + 原点X
        点13Y = 行列21 * 回転13X + 行列22 * 回転13Y + 行列23 * 回転13Z + 原点Y
        点13Z = 行列31 * 回転13X + 行列32 * 回転13Y + 行列33 * 回転13Z + 原点Z
        点14X = 行列11 * 回転14X + 行列12 * 回転14Y + 行列13 * 回転14Z + 原点X
        点14Y = 行列21 * 回転14X + 行列22 * 回転14Y + 行列23 * 回転14Z + 原点Y
        点14Z = 行列31 * 回転14X + 行列32 * 回転14Y + 行列33 * 回転14Z + 原点Z
        ' This draws the same outline, tilted lines, axis and solids as 歯面基準, for gear 2.
        ' They are switched by CheckBox17, 12, 15, 13 and 16 in place of
        ' CheckBox22, 21, 19, 18 and 20. Unlike 歯面基準, 点9–点12 are always computed from 換算ねじれ角.
        If HomeDetailSettingsForm.Instance.CheckBox17.Checked = True Then
            Dim 座標 As Integer
            Dim 要素名() As Double
            ' Same four edges in the same order as in 歯面基準, 8→2→4→6→8, but each is sent to 線画Ｂ.
            For 座標 = 1 To 4
                ' Edge 1 is the side at local Z = +h, here computed with gear 2's values.
                If 座標 = 1 Then
                    線始点X = 点8X
                    線始点Y = 点8Y
                    線始点Z = 点8Z
                    線終点X = 点2X
                    線終点Y = 点2Y
                    線終点Z = 点2Z
                    補助点1X = 回転8X
                    補助点1Y = 回転8Y
                    補助点1Z = 回転8Z
                    補助点2X = 回転2X
                    補助点2Y = 回転2Y
                    補助点2Z = 回転2Z

                End If
                ' Edge 2 is the side at local Y = −h.
                If 座標 = 2 Then
                    線始点X = 点2X
                    線始点Y = 点2Y
                    線始点Z = 点2Z
                    線終点X = 点4X
                    線終点Y = 点4Y
                    線終点Z = 点4Z
                    補助点1X = 回転2X
                    補助点1Y = 回転2Y
                    補助点1Z = 回転2Z
                    補助点2X = 回転4X
                    補助点2Y = 回転4Y
                    補助点2Z = 回転4Z

                End If
                ' Edge 3 is the side at local Z = −h.
                If 座標 = 3 Then
                    線始点X = 点4X
                    線始点Y = 点4Y
                    線始点Z = 点4Z
                    線終点X = 点6X
                    線終点Y = 点6Y
                    線終点Z = 点6Z
                    補助点1X = 回転4X
                    補助点1Y = 回転4Y
                    補助点1Z = 回転4Z
                    補助点2X = 回転6X
                    補助点2Y = 回転6Y
                    補助点2Z = 回転6Z
                End If
                ' Edge 4 is the side at local Y = +h, closing the outline at 点8.
                If 座標 = 4 Then
                    線始点X = 点6X
                    線始点Y = 点6Y
                    線始点Z = 点6Z
                    線終点X = 点8X
                    線終点Y = 点8Y
                    線終点Z = 点8Z
                    補助点1X = 回転6X
                    補助点1Y = 回転6Y
                    補助点1Z = 回転6Z
                    補助点2X = 回転8X
                    補助点2Y = 回転8Y
                    補助点2Z = 回転8Z
                End If
                ' A fresh zero-filled array is made for each edge. Slot 7 is 2 here where 歯面基準
                ' sends 1, and slot 8 is 1 in both.
                ReDim 要素名(30)
                要素名(0) = 線始点X
                要素名(1) = 線始点Y
                要素名(2) = 線始点Z
                要素名(3) = 線終点X
                要素名(4) = 線終点Y
                要素名(5) = 線終点Z
                要素名(7) = 2
                要素名(8) = 1
                ' Either flag checks RadioButton34 before the drawing call and RadioButton42 after
                ' it. In 歯面基準 only コマンド表示 does this.
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                ' If both flags are 1, RadioButton34 is checked twice in a row, and the second
                ' write repeats the first.
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                図解析図.Instance.線画Ｂ(要素名)
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
                ' With both flags 1, RadioButton42 is likewise checked twice after the call. With
                ' both flags 0, no button is touched around any drawing call in this method.
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            Next 座標
        End If

        ' Unlike 歯面基準, no TextBox17 × モジュール shift is applied before drawing the 点9–点10 line.
        If HomeDetailSettingsForm.Instance.CheckBox12.Checked = True Then
            線始点X = 点9X
            線始点Y = 点9Y
            線始点Z = 点9Z
            線終点X = 点10X
            線終点Y = 点10Y
            線終点Z = 点10Z
            補助点1X = 回転9X
            補助点1Y = 回転9Y
            補助点1Z = 回転9Z
            補助点2X = 回転10X

            補助点2Y = 回転10Y
            補助点2Z = 回転10Z
            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
            If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

            Dim 要素名() As Double
            ' Slot 7 = 4 as in 歯面基準, so this line carries the same marker for both gears.
            ReDim 要素名(30)
            要素名(0) = 線始点X
            要素名(1) = 線始点Y
            要素名(2) = 線始点Z
            要素名(3) = 線終点X
            要素名(4) = 線終点Y
            要素名(5) = 線終点Z
            要素名(7) = 4
            図解析図.Instance.線画Ｂ(要素名)
            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
        End If

        ' CheckBox15 sends the 点11–点12 line with slot 7 = 2, where 歯面基準 sends 1.
        If HomeDetailSettingsForm.Instance.CheckBox15.Checked = True Then
            線始点X = 点11X
            線始点Y = 点11Y
            線始点Z = 点11Z
            線終点X = 点12X
            線終点Y = 点12Y
            線終点Z = 点12Z
            補助点1X = 回転11X
            補助点1Y = 回転11Y
            補助点1Z = 回転11Z
            補助点2X = 回転12X

            補助点2Y = 回転12Y
            補助点2Z = 回転12Z
            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
            If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

            Dim 要素名() As Double
            ReDim 要素名(30)
            要素名(0) = 線始点X
            要素名(1) = 線始点Y
            要素名(2) = 線始点Z
            要素名(3) = 線終点X
            要素名(4) = 線終点Y
            要素名(5) = 線終点Z
            要素名(7) = 2
            図解析図.Instance.線画Ｂ(要素名)
            If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
        End If
        軸始点X = 基準点X - 30 * (基準点X - 方向点X) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸始点Y = 基準点Y - 30 * (基準点Y - 方向点Y) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸始点Z = 基準点Z - 30 * (基準点Z - 方向点Z) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))

        軸終点X = 基準点X + 30 * (基準点X - 方向点X) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸終点Y = 基準点Y + 30 * (基準点Y - 方向点Y) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))
        軸終点Z = 基準点Z + 30 * (基準点Z - 方向点Z) _
                     / Math.Sqrt((基準点X - 方向点X) * (基準点X - 方向点X) _
                                 + (基準点Y - 方向点Y) * (基準点Y - 方向点Y) _
                                 + (基準点Z - 方向点Z) * (基準点Z - 方向点Z))

        ' Axis endpoints are computed as in 歯面基準: 30 units either side of 基準点, and NaN when 基準点
        ' equals 方向点. When 対象歯方向 is 0 the 点13–点14 line is drawn instead.
        If HomeDetailSettingsForm.Instance.CheckBox13.Checked = True Then
            '線

            If 対象歯方向 = 0 Then
                線始点X = 点13X
                線始点Y = 点13Y
                線始点Z = 点13Z
                線終点X = 点14X
                線終点Y = 点14Y
                線終点Z = 点14Z
                補助点1X = 回転13X
                補助点1Y = 回転13Y
                補助点1Z = 回転13Z

                補助点2X = 回転14X
                補助点2Y = 回転14Y
                補助点2Z = 回転14Z
                ' The 点13–点14 line here uses gear 2's 基準点X and 圧力角 for its local Y offset.
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                Dim 要素名() As Double
                ' Slot 7 = 2 here, where 歯面基準 sends 1 for this line.
                ReDim 要素名(30)
                要素名(0) = 線始点X
                要素名(1) = 線始点Y
                要素名(2) = 線始点Z
                要素名(3) = 線終点X
                要素名(4) = 線終点Y
                要素名(5) = 線終点Z
                要素名(7) = 2
                図解析図.Instance.線画Ｂ(要素名)
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            Else
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                '線

                Dim 要素名() As Double
                ' Axis segment: slot 7 stays 0, as in 歯面基準.
                ReDim 要素名(30)
                要素名(0) = 軸始点X
                要素名(1) = 軸始点Y
                要素名(2) = 軸始点Z
                要素名(3) = 軸終点X
                要素名(4) = 軸終点Y
                要素名(5) = 軸終点Z

                図解析図.Instance.線画Ｂ(要素名)

                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            End If
        End If

        ' The cylinder and cone ranges follow the same rule as in 歯面基準, ± half of 円筒長さ or 円錐長さ.
        ' Slot 9 of the cylinder is 2 here.
        If HomeDetailSettingsForm.Instance.CheckBox16.Checked = True Then
            '円柱

            If 対象歯方向 = 0 Then
                範囲下限 = -基準寸法 / 2
                範囲上限 = 基準寸法 / 2
                範囲下限 = -円筒長さ / 2
                範囲上限 = 円筒長さ / 2
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                Dim 要素名() As Double
                ' Slot 3 is 基準点X·cos(圧力角) computed with gear 2's values. Slot 7 carries 色 = 0 and
                ' slot 9 carries 2.
                ReDim 要素名(30)
                要素名(1) = 0

                要素名(3) = 基準点X * Math.Cos(圧力角)
                要素名(4) = 範囲下限
                要素名(5) = 範囲上限
                色 = 0
                要素名(7) = 色

                要素名(9) = 2
                図解析図.Instance.円筒Ｂ(要素名)
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            Else
                範囲下限 = 方向点Z
                範囲上限 = 20.0#
                範囲下限 = -円錐長さ / 2
                範囲上限 = 円錐長さ / 2
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True

                Dim 要素名() As Double
                ' The cone slots match 歯面基準: element 77 and 方向点 from elements 102–104, both from
                ' the gear 2 array.
                ReDim 要素名(30)
                要素名(0) = 諸元値77
                要素名(1) = 方向点X
                要素名(2) = 方向点Y
                要素名(3) = 方向点Z
                要素名(4) = 範囲下限
                要素名(5) = 範囲上限
                図解析図.Instance.円錐Ｂ(要素名)
                If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
                If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton42.Checked = True
            End If
        End If

        ' If both flags are 1, RadioButton40 is set after RadioButton34, so 40 is the last one
        ' checked.
        If コマンド表示 = 1 Then 設定表示設定.Instance.RadioButton34.Checked = True
        If 基準表示 = 1 Then 設定表示設定.Instance.RadioButton40.Checked = True
        ' Puts the hand back from the flags captured on entry. It must stay after every drawing
        ' call so that all of them run with the swapped hand.
        If らせん = 1 And 右ねじれ = 1 Then 設定歯車設定.Instance.RadioButton36.Checked = True
        ' A left hand on entry is restored by checking RadioButton35, undoing the RadioButton36
        ' set at the start. The two restore lines mirror the two swap lines, each keyed on the
        ' same saved flag.
        If らせん = 1 And 左ねじれ = 1 Then 設定歯車設定.Instance.RadioButton35.Checked = True

    End Sub

End Class
