Partial Public Class 設計設計図
    Inherits Form

    ''' <summary>
    ''' Draws the straight-gear workpiece drawing by filling numbered Double and Object arrays
    ''' and passing them to 円筒, 球, 円錐, 線画 and 文字 on 図設計図. Inputs are read from singleton forms
    ''' and text boxes at call time, so the output follows whatever those controls hold then.
    ''' Nothing is drawn unless the angle test on ねじれ角 (If Math.Abs(ねじれ角) < …) passes.
    ''' </summary>
    Public Sub 設計図作図()
        ' 倍率 is the zoom that every scaled size divides by, and 始点X to 終点Z hold the current
        ' segment's endpoints as Doubles in the tolerance-symbol loops, triangle fills and arrow
        ' symbol. キー溝位置 and キー溝半幅 are set from TextBox151 and TextBox150 only inside the keyway
        ' block. As locals they start at 0, so with RadioButton92 off キー角度 stays 0 and the bore
        ' cylinder's end angle becomes π.
        Dim 倍率, 始点X, 終点X, 始点Y, 終点Y, 始点Z, 終点Z, キー溝位置, キー溝半幅, キー角度 As Double
        ' 記号文字 keeps its text between passes of the three 文字 loops. Each loop sets it on pass 1
        ' before its first 文字 call, so a later pass that sets nothing sends the last text again.
        Dim 記号文字 As String
        ' 表示寸法 (index 11) scales every drawing size by 表示寸法 / 50. 歯幅 (index 31) sets the face
        ' positions ±歯幅/2 that all dimensions and symbols start from, and ねじれ角 gates the whole
        ' drawing. 軸径 (index 126) is halved into 軸半径 for the bore, the keyway and the symbols,
        ' while 段半径 (index 137) goes to the step cylinder as read.
        Dim 表示寸法, 歯幅, ねじれ角, 外半径, 外半径2, 軸径, 段半径 As Double
        ' 軸位置1 and 軸位置2 bound 軸円筒 along the axis. 段位置1 and 段位置2 bound the step cylinder, the bore
        ' cylinder and, under the face-width test, the outer cylinder. The face and corner
        ' positions bound the sphere and cone solids, and each corner minus its face gives the
        ' inset of the matching end line.
        Dim 軸位置1, 軸位置2, 右面位置, 左面位置, 左角位置, 右角位置, 段位置1, 段位置2 As Double
        ' 諸元20 from this line sets the face-width test 歯幅 / 2 < 2 × 諸元20, which is repeated four
        ' times below. Each variable on this line is read once, from the 諸元値 entry of the same
        ' index.
        Dim 諸元1, 諸元2, 諸元3, 諸元4, 諸元12, 諸元13, 諸元14, 諸元15, 諸元16, 諸元17, 諸元18, 諸元19, 諸元20 As Double
        ' 諸元33 and 諸元34 are read first from indices 33 and 34 and then replaced by indices 111 and
        ' 112. 諸元35 and 諸元36 end with indices 217 and 218. Every other variable here keeps the
        ' entry of its own index.
        Dim 諸元32, 諸元33, 諸元34, 諸元35, 諸元36, 諸元37, 諸元38, 諸元39, 諸元40, 諸元41, 諸元42, 諸元43, 諸元44, 諸元45, 諸元46 As Double
        ' Every variable on this line is read once, from the 諸元値 entry with the same index.
        Dim 諸元52, 諸元53, 諸元54, 諸元55, 諸元56, 諸元57, 諸元58, 諸元59, 諸元60, 諸元61, 諸元62, 諸元63, 諸元64, 諸元65, 諸元66 As Double
        ' 諸元80 ends as index 104, and 諸元82 to 諸元84 end as indices 208 to 210. 諸元78 and 諸元79 fill
        ' slots 1 and 2 of the sphere and cone arrays.
        Dim 諸元67, 諸元68, 諸元69, 諸元71, 諸元72, 諸元73, 諸元77, 諸元78, 諸元79, 諸元80, 諸元81, 諸元82, 諸元83, 諸元84 As Double
        ' 諸元89 is read from index 89 and then replaced by index 207. The other variables here keep
        ' the entry of their own index.
        Dim 諸元86, 諸元87, 諸元88, 諸元89, 諸元90, 諸元91, 諸元92, 諸元105, 諸元106, 諸元107, 諸元108, 諸元109, 諸元110, 諸元113 As Double
        ' 諸元123 keeps index 123, the same entry 左面位置 takes before it is replaced. The other
        ' variables here each read their own index once.
        Dim 諸元115, 諸元116, 諸元117, 諸元118, 諸元119, 諸元120, 諸元121, 諸元122, 諸元123, 諸元124, 諸元125, 諸元127, 諸元128 As Double
        ' 諸元141 becomes 左球半径 and 諸元149 becomes 右球半径, and 諸元144 becomes 球中心位置 after its second
        ' read. 諸元148 ends as index 160, 諸元154 as 162 and 諸元155 as 156.
        Dim 諸元139, 諸元141, 諸元142, 諸元143, 諸元144, 諸元148, 諸元149, 諸元154, 諸元155 As Double
        ' Each variable here reads its own index once. 諸元35, 諸元36, 諸元82 to 諸元84 and 諸元89, declared
        ' on earlier lines, are also overwritten from this index range.
        Dim 諸元204, 諸元205, 諸元206, 諸元211, 諸元212, 諸元213, 諸元214, 諸元215, 諸元216, 諸元219, 諸元220, 諸元221, 諸元222, 諸元223 As Double
        ' 諸元237 ends as index 257. The others on this line read their own index once.
        Dim 諸元224, 諸元225, 諸元226, 諸元227, 諸元228, 諸元229, 諸元230, 諸元231, 諸元232, 諸元233, 諸元234, 諸元235, 諸元236, 諸元237 As Double
        ' Several names here are overwritten by later reads. 諸元238 ends as 258, 諸元239 as 251,
        ' 諸元240 as 252 and 諸元250 as 256. 諸元241 ends as 265 and 諸元246 as 267, each after four
        ' reads.
        Dim 諸元238, 諸元239, 諸元240, 諸元241, 諸元242, 諸元243, 諸元244, 諸元245, 諸元246, 諸元247, 諸元248, 諸元249, 諸元250 As Double
        ' 諸元254 ends as index 266, 諸元261 as 262 and 諸元260 as 268, while 諸元255 keeps index 255.
        Dim 諸元254, 諸元255, 諸元260, 諸元261 As Double
        ' 解析設定5 and 歯車設定1 come from the arrays returned by 解析設定 and 歯車設定. 座標倍率 starts as 座標基準
        ' index 1 and becomes 倍率 × that value in the zoom branches. Each other 座標 name keeps the
        ' 座標基準 entry of the same index.
        Dim 解析設定5, 歯車設定1, 座標倍率, 座標18, 座標19, 座標21, 座標25, 座標26, 座標27, 座標28, 座標29 As Double
        ' 許容値 feeds the ねじれ角 threshold, and 回転角 is reset to 0 before each cylinder, sphere and
        ' cone array is filled. 左球半径, 右球半径 and 球中心位置 are copied from 諸元141, 諸元149 and 諸元144 inside
        ' the angle test. 外径始端 and 外径終端 are picked there by the face-width test.
        Dim 許容値, 回転角, 左球半径, 右球半径, 球中心位置, 外径始端, 外径終端 As Double
        ' This literal π, rounded to 15 significant digits, is used for every radian
        ' conversion below: the angle tolerance, the 15° arrowheads and the 45°, 60° and 75°
        ' arrow parts.
        Dim 円周率 As Double = 3.14159265358979
        ' The returned array replaces this 61-element allocation; only index 5 is read from
        ' it.
        Dim 解析設定値(60) As Double
        解析設定値 = ホーム.Instance.解析設定()
        解析設定5 = 解析設定値(5)
        ' The returned array replaces this allocation; only index 1 is read.
        Dim 歯車設定値(60) As Double
        歯車設定値 = 設定歯車設定.Instance.歯車設定()
        歯車設定1 = 歯車設定値(1)
        ' The array returned by 諸元設計() replaces this 301-element allocation, so it must have
        ' at least 269 elements or reading index 268 throws IndexOutOfRangeException. Several
        ' variables below are assigned more than once, and the last assignment wins. ねじれ角 ends
        ' as index 101, 外半径 as 152, 外半径2 as 146, 右面位置 as 151, 左面位置 as 145, 左角位置 as 159, 右角位置
        ' as 161, 諸元144 as 150, 諸元78 as 102 and 諸元79 as 103. Reordering these reads changes
        ' what is drawn.
        Dim 諸元値(300) As Double
        諸元値 = 設計諸元設計.Instance.諸元設計()
        表示寸法 = 諸元値(11)
        諸元1 = 諸元値(1)
        諸元3 = 諸元値(3)
        諸元4 = 諸元値(4)
        諸元12 = 諸元値(12)
        諸元13 = 諸元値(13)
        諸元14 = 諸元値(14)
        諸元15 = 諸元値(15)
        諸元16 = 諸元値(16)
        諸元17 = 諸元値(17)
        諸元18 = 諸元値(18)
        諸元19 = 諸元値(19)
        諸元20 = 諸元値(20)
        諸元2 = 諸元値(2)
        歯幅 = 諸元値(31)
        諸元32 = 諸元値(32)
        諸元33 = 諸元値(33)
        諸元34 = 諸元値(34)
        諸元35 = 諸元値(35)
        諸元36 = 諸元値(36)
        諸元37 = 諸元値(37)
        諸元38 = 諸元値(38)
        諸元41 = 諸元値(41)
        諸元42 = 諸元値(42)
        諸元43 = 諸元値(43)
        諸元44 = 諸元値(44)
        諸元45 = 諸元値(45)
        諸元46 = 諸元値(46)
        諸元39 = 諸元値(39)
        諸元40 = 諸元値(40)
        諸元52 = 諸元値(52)
        諸元53 = 諸元値(53)
        諸元54 = 諸元値(54)
        諸元55 = 諸元値(55)
        諸元58 = 諸元値(58)
        諸元59 = 諸元値(59)
        諸元60 = 諸元値(60)
        諸元61 = 諸元値(61)
        諸元62 = 諸元値(62)
        諸元63 = 諸元値(63)
        諸元64 = 諸元値(64)
        諸元65 = 諸元値(65)
        諸元66 = 諸元値(66)
        諸元67 = 諸元値(67)
        諸元68 = 諸元値(68)
        諸元69 = 諸元値(69)
        諸元73 = 諸元値(73)
        諸元71 = 諸元値(71)
        諸元72 = 諸元値(72)
        諸元56 = 諸元値(56)
        諸元57 = 諸元値(57)
        諸元77 = 諸元値(77)
        諸元78 = 諸元値(78)
        諸元79 = 諸元値(79)
        諸元80 = 諸元値(80)
        諸元81 = 諸元値(81)
        諸元82 = 諸元値(82)
        諸元83 = 諸元値(83)
        諸元84 = 諸元値(84)
        ねじれ角 = 諸元値(85)
        諸元86 = 諸元値(86)
        諸元87 = 諸元値(87)
        諸元88 = 諸元値(88)
        諸元89 = 諸元値(89)
        諸元90 = 諸元値(90)
        諸元91 = 諸元値(91)
        諸元92 = 諸元値(92)
        ねじれ角 = 諸元値(101)
        諸元78 = 諸元値(102)
        諸元79 = 諸元値(103)
        諸元80 = 諸元値(104)
        諸元105 = 諸元値(105)
        諸元106 = 諸元値(106)
        諸元107 = 諸元値(107)
        諸元108 = 諸元値(108)
        諸元109 = 諸元値(109)
        諸元110 = 諸元値(110)
        諸元33 = 諸元値(111)
        諸元34 = 諸元値(112)
        諸元113 = 諸元値(113)
        諸元115 = 諸元値(115)
        諸元116 = 諸元値(116)
        諸元117 = 諸元値(117)
        諸元118 = 諸元値(118)
        諸元119 = 諸元値(119)
        諸元120 = 諸元値(120)
        諸元121 = 諸元値(121)
        諸元122 = 諸元値(122)
        諸元123 = 諸元値(123)
        諸元124 = 諸元値(124)
        諸元125 = 諸元値(125)
        軸径 = 諸元値(126)
        諸元127 = 諸元値(127)
        諸元128 = 諸元値(128)
        軸位置1 = 諸元値(129)
        軸位置2 = 諸元値(130)
        右面位置 = 諸元値(131)
        外半径 = 諸元値(132)
        左面位置 = 諸元値(123)
        外半径2 = 諸元値(134)
        左角位置 = 諸元値(135)
        段位置1 = 諸元値(136)
        段半径 = 諸元値(137)
        段位置2 = 諸元値(138)
        諸元139 = 諸元値(139)
        右角位置 = 諸元値(140)
        諸元141 = 諸元値(141)
        諸元142 = 諸元値(142)
        諸元143 = 諸元値(143)
        諸元144 = 諸元値(144)
        左面位置 = 諸元値(145)
        外半径2 = 諸元値(146)
        左角位置 = 諸元値(147)
        諸元148 = 諸元値(148)
        諸元149 = 諸元値(149)
        諸元144 = 諸元値(150)
        右面位置 = 諸元値(151)
        外半径 = 諸元値(152)
        右角位置 = 諸元値(153)
        諸元154 = 諸元値(154)
        諸元155 = 諸元値(155)
        諸元155 = 諸元値(156)
        右角位置 = 諸元値(157)
        左角位置 = 諸元値(158)
        左角位置 = 諸元値(159)
        諸元148 = 諸元値(160)
        右角位置 = 諸元値(161)
        諸元154 = 諸元値(162)
        諸元204 = 諸元値(204)
        諸元205 = 諸元値(205)
        諸元206 = 諸元値(206)
        諸元89 = 諸元値(207)
        諸元82 = 諸元値(208)
        諸元83 = 諸元値(209)
        諸元84 = 諸元値(210)
        諸元211 = 諸元値(211)
        諸元212 = 諸元値(212)
        諸元213 = 諸元値(213)
        諸元214 = 諸元値(214)
        諸元215 = 諸元値(215)
        諸元216 = 諸元値(216)
        諸元35 = 諸元値(217)
        諸元36 = 諸元値(218)
        諸元219 = 諸元値(219)
        諸元220 = 諸元値(220)
        諸元221 = 諸元値(221)
        諸元222 = 諸元値(222)
        諸元223 = 諸元値(223)
        諸元224 = 諸元値(224)
        諸元225 = 諸元値(225)
        諸元226 = 諸元値(226)
        諸元227 = 諸元値(227)
        諸元228 = 諸元値(228)
        諸元229 = 諸元値(229)
        諸元230 = 諸元値(230)
        諸元231 = 諸元値(231)
        諸元232 = 諸元値(232)
        諸元233 = 諸元値(233)
        諸元234 = 諸元値(234)
        諸元235 = 諸元値(235)
        諸元236 = 諸元値(236)
        諸元237 = 諸元値(237)
        諸元238 = 諸元値(238)
        諸元239 = 諸元値(239)
        諸元240 = 諸元値(240)
        諸元241 = 諸元値(241)
        諸元242 = 諸元値(242)
        諸元243 = 諸元値(243)
        諸元244 = 諸元値(244)
        諸元245 = 諸元値(245)
        諸元246 = 諸元値(246)
        諸元247 = 諸元値(247)
        諸元248 = 諸元値(248)
        諸元249 = 諸元値(249)
        諸元250 = 諸元値(250)
        諸元239 = 諸元値(251)
        諸元240 = 諸元値(252)
        諸元241 = 諸元値(253)
        諸元254 = 諸元値(254)
        諸元255 = 諸元値(255)
        諸元250 = 諸元値(256)
        諸元237 = 諸元値(257)
        諸元238 = 諸元値(258)
        諸元246 = 諸元値(259)
        諸元260 = 諸元値(260)
        諸元261 = 諸元値(261)
        諸元261 = 諸元値(262)
        諸元246 = 諸元値(263)
        諸元241 = 諸元値(264)
        諸元241 = 諸元値(265)
        諸元254 = 諸元値(266)
        諸元246 = 諸元値(267)
        諸元260 = 諸元値(268)
        ' Indices up to 29 are read, so the returned array needs at least 30 elements. 座標倍率
        ' comes from index 1 and is kept in 元座標倍率 before any scaling.
        Dim 座標基準値(60) As Double
        座標基準値 = 図設計図.Instance.座標基準()
        座標25 = 座標基準値(25)
        座標倍率 = 座標基準値(1)
        座標18 = 座標基準値(18)
        座標19 = 座標基準値(19)
        座標21 = 座標基準値(21)
        座標26 = 座標基準値(26)
        座標27 = 座標基準値(27)
        座標28 = 座標基準値(28)
        座標29 = 座標基準値(29)
        許容値 = 0.001
        ' The threshold is 0.001 degrees converted to radians: 0.001 × 3.14159 / 180 ≈
        ' 1.745e-5. So ねじれ角 is treated as a radian value. Any larger magnitude skips
        ' everything inside, and no control, text box or radio button is touched.
        If Math.Abs(ねじれ角) < 許容値 * 円周率 / 180 Then
            ' 元座標倍率 saves 座標倍率 before any zoom branch multiplies it, and 座標倍率 is set back from it
            ' as the last step of the angle test. 線番号 counts tolerance segments 1 to 61. 丸め桁 = 100
            ' sets two-decimal rounding, and 丸め整数 holds the floored product. 原点X and 原点Y are set
            ' to 0 on every segment pass, and 線種 is set to 1 on each fill and arrow pass.
            Dim 丸め桁, 元座標倍率, 線番号, 原点X, 原点Y, 線種, 丸め値, 丸め整数 As Double
            ' 寸法値 holds each dimension value before and after rounding, and 文字間隔 is the 2f gap
            ' from a dimension line to its text. 矢先長さ and 矢先幅 size the arrowheads, and 補助線長さ1 and
            ' 補助線長さ2 are the 5f extension lengths. 寸法X to 寸法Z hold each dimension's base point.
            ' キー底距離 is the X where the keyway side meets the bore, and 軸半径 is half of 軸径.
            Dim 寸法値, 文字間隔, 矢先長さ, 矢先幅, 補助線長さ1, 補助線長さ2, 寸法X, 寸法Y, 寸法Z, キー底距離, 軸半径 As Double
            ' キー幅補助長さ starts at 5 and is scaled by f, giving the keyway-width line's offset beyond
            ' the outer radius. キー幅半値 copies キー溝半幅.
            Dim キー幅補助長さ, キー幅半値 As Double
            ' These are Single, so every endpoint from 始X to 終Z and the saved angles 元開始角 and 元終了角
            ' keep only about 7 significant digits. Values computed from them, such as 寸法値 = 終X −
            ' 始X, carry that rounding. 文字補正 is the 0.3f shift of the symbol text.
            Dim 元開始角, 元終了角, 文字補正, 始X, 始Y, 始Z, 終X, 終Y, 終Z As Single
            ' 上公差 and 下公差 take the upper and lower tolerance text from TextBox2 and TextBox5, then
            ' TextBox137 and TextBox138, TextBox148 and TextBox149, and TextBox126 and TextBox127.
            ' They are passed to 文字 as typed.
            Dim 上公差, 下公差 As String
            ' These locate the two corners on the face Z = −歯幅/2 that every symbol hangs from: the
            ' bore corner at X = 軸半径 and the outer corner at X = 外半径.
            Dim 軸端半径, 端面位置, 軸端X, 軸端Z, 外端半径, 外端X, 外端Z As Double
            ' Datum A's base point lies 5f outside the face, and 引出 marks the end of its 2f leader
            ' extension.
            Dim A位置距離, A位置X, A位置Z, A引出長さ, A引出X, A引出Z As Double
            ' These are the three corners of triangle A: the tip 0.7f toward +X, and the upper and
            ' lower base corners 0.7f either way in Z.
            Dim A三角寸法1, A三角寸法2, A三角寸法3, A三角右X, A三角右Z, A三角上X, A三角上Z, A三角下X, A三角下Z As Double
            Dim A接続寸法, A枠接続X, A枠接続Z, A枠寸法1, A枠寸法2, A枠寸法3, A枠寸法4 As Double
            ' These are the four corners of frame A, each derived from the join point.
            Dim A枠左上X, A枠左上Z, A枠左下X, A枠左下Z, A枠右上X, A枠右上Z, A枠右下X, A枠右下Z As Double
            ' B's base point lies 6f beyond the outer radius on the face Z = −歯幅/2, and its 2f
            ' leader extension runs toward +X.
            Dim B位置距離, B位置X, B位置Z, B引出長さ, B引出X, B引出Z As Double
            ' Triangle B has its tip 0.7f toward −Z and its base corners 0.7f to either side in X.
            Dim B三角寸法1, B三角寸法2, B三角寸法3, B三角下X, B三角下Z, B三角左X, B三角左Z, B三角右X, B三角右Z As Double
            ' Frame B joins 2f below triangle B's tip, and the four sizes give its 2f by 2f box.
            Dim B接続寸法, B枠接続X, B枠接続Z, B枠寸法1, B枠寸法2, B枠寸法3, B枠寸法4 As Double
            ' These are the four corners of frame B, hanging below its join point.
            Dim B枠左上X, B枠左上Z, B枠右上X, B枠右上Z, B枠左下X, B枠左下Z, B枠右下X, B枠右下Z As Double
            ' Frame 1's anchor lies 10f below the outer corner, with a 2f extension toward −Z and
            ' a 2f connector toward +X.
            Dim 枠1位置距離, 枠1位置X, 枠1位置Z, 枠1延長長さ, 枠1延長X, 枠1延長Z, 枠1接続寸法, 枠1接続X, 枠1接続Z As Double
            ' These are the four sizes and corners of frame 1, a box 9f along X and 2f in Z.
            Dim 枠1枠寸法1, 枠1枠寸法2, 枠1枠寸法3, 枠1枠寸法4, 枠1左下X, 枠1左下Z, 枠1右下X, 枠1右下Z, 枠1左上X, 枠1左上Z, 枠1右上X, 枠1右上Z As Double
            ' Separator offsets of 2f and 7f from frame 1's left edge give the first separator's
            ' top and bottom points.
            Dim 枠1区切寸法1, 枠1区切寸法2, 枠1区切寸法3, 枠1区切寸法4, 枠1区切1上X, 枠1区切1上Z, 枠1区切1下X, 枠1区切1下Z As Double
            ' These hold the second separator's points and the two 1f arrowhead barbs at frame 1's
            ' anchor.
            Dim 枠1区切2上X, 枠1区切2上Z, 枠1区切2下X, 枠1区切2下Z, 枠1矢寸法, 枠1矢1X, 枠1矢1Z, 枠1矢2X, 枠1矢2Z As Double
            ' Frame 2's anchor lies 3f beyond the outer corner, and its connector rises 2f toward
            ' +Z.
            Dim 枠2位置距離, 枠2位置X, 枠2位置Z, 枠2接続寸法, 枠2接続X, 枠2接続Z As Double
            ' Five sizes and four corners define frame 2, which is 9f along X and 2f in Z.
            Dim 枠2枠寸法1, 枠2枠寸法2, 枠2枠寸法3, 枠2枠寸法4, 枠2枠寸法5, 枠2左下X, 枠2左下Z, 枠2左上X, 枠2左上Z, 枠2右下X, 枠2右下Z, 枠2右上X, 枠2右上Z As Double
            ' Frame 2's separators sit 2f and 7f from its left edge.
            Dim 枠2区切寸法1, 枠2区切寸法2, 枠2区切寸法3, 枠2区切1上X, 枠2区切1上Z, 枠2区切1下X, 枠2区切1下Z, 枠2区切2上X, 枠2区切2上Z, 枠2区切2下X, 枠2区切2下Z As Double
            ' These are frame 2's arrowhead barbs, which open toward +Z.
            Dim 枠2矢寸法, 枠2矢1X, 枠2矢1Z, 枠2矢2X, 枠2矢2Z As Double
            ' Frame 3's anchor lies on the opposite face, Z = 歯幅/2, 3f beyond the outer radius,
            ' with a 2f extension toward +X and a connector toward +Z.
            Dim 枠3位置距離, 枠3位置幅, 枠3位置X, 枠3位置Z, 枠3延長長さ, 枠3延長X, 枠3延長Z, 枠3接続寸法, 枠3接続X, 枠3接続Z As Double
            ' These are the five sizes and four corners of frame 3, laid out like frame 2.
            Dim 枠3枠寸法1, 枠3枠寸法2, 枠3枠寸法3, 枠3枠寸法4, 枠3枠寸法5, 枠3左下X, 枠3左下Z, 枠3左上X, 枠3左上Z, 枠3右下X, 枠3右下Z, 枠3右上X, 枠3右上Z As Double
            ' Frame 3's separators sit 2f and 7f from its left edge.
            Dim 枠3区切寸法1, 枠3区切寸法2, 枠3区切寸法3, 枠3区切1上X, 枠3区切1上Z, 枠3区切1下X, 枠3区切1下Z, 枠3区切2上X, 枠3区切2上Z, 枠3区切2下X, 枠3区切2下Z As Double
            ' These are frame 3's arrowhead barbs, which open toward +Z.
            Dim 枠3矢寸法, 枠3矢1X, 枠3矢1Z, 枠3矢2X, 枠3矢2Z As Double
            ' Each counter has its limit: 20 fill lines per triangle, 50 text passes per block and
            ' 20 arrow-symbol passes.
            Dim 塗番号1, 塗分割1, 文字番号1, 文字数1, 塗番号2, 塗分割2, 文字番号2, 文字数2, 矢線番号, 矢線数, 塗番号3, 塗分割3, 文字番号3, 文字数3 As Double
            ' The frame 2 arrow symbol starts 0.3f inside frame 2's lower-left corner, and each
            ' shaft is 1.7f long.
            Dim 矢起点寸法X, 矢起点寸法Z, 矢起点X, 矢起点Z, 矢線1X寸法, 矢線1Z寸法, 矢先端1X, 矢先端1Z As Double
            ' The first arrow has two barbs of 0.7f at 45° and 75°, measured back from its tip.
            Dim 矢羽1X寸法, 矢羽1Z寸法, 矢羽1X, 矢羽1Z, 矢羽2X寸法, 矢羽2Z寸法, 矢羽2X, 矢羽2Z As Double
            ' The second arrow starts 矢間隔 = 0.5f further along X, with its own shaft and tip.
            Dim 矢間隔, 矢起点2X, 矢起点2Z, 矢線2X寸法, 矢線2Z寸法, 矢先端2X, 矢先端2Z As Double
            ' The second arrow's barbs copy the first arrow's angles and lengths.
            Dim 矢羽3X寸法, 矢羽3Z寸法, 矢羽3X, 矢羽3Z, 矢羽4X寸法, 矢羽4Z寸法, 矢羽4X, 矢羽4Z As Double
            左球半径 = 諸元141
            球中心位置 = 諸元144
            外半径 = 外半径2
            右球半径 = 諸元149
            球中心位置 = 諸元144
            元座標倍率 = 座標倍率
            ' 倍率 starts at 1, matching the unscaled 座標倍率, and is reassigned in these branches,
            ' from TextBox102, TextBox99 or TextBox103.
            ' The three tests are separate Ifs, so when more than one holds, the last one read
            ' wins. If none runs, 倍率 stays 1. Every scaled size below is base /
            ' (倍率 / 3.5) × (表示寸法 / 50). With 倍率 = 3.5 and 表示寸法 = 50 the factor f is 1. With 倍率
            ' = 7 and 表示寸法 = 50 it is 0.5, and with 倍率 = 7 and 表示寸法 = 100 it is 1 again. CDbl
            ' throws InvalidCastException when the text is not a number.
            倍率 = 1
            If HomeDetailSettingsForm.Instance.RadioButton17.Checked Then
                ' RadioButton41 takes the zoom from TextBox102, the box 設計図コントロール checks to lie
                ' within 0.1 to 100 before it calls this method. With TextBox102 = "7", 倍率 = 7 and
                ' 座標倍率 becomes 7 × 元座標倍率.
                If 図設計図.Instance.RadioButton41.Checked Then
                    倍率 = CDbl(図設計図.Instance.TextBox102.Text)
                    座標倍率 = 倍率 * 元座標倍率
                End If
                ' RadioButton45 is paired with RadioButton24 here and with RadioButton21 in
                ' the next If. These are separate Ifs, not ElseIf, so the later match overrides 倍率.
                If 図設計図.Instance.RadioButton45.Checked And 図設計図.Instance.RadioButton24.Checked Then
                    倍率 = CDbl(図設計図.Instance.TextBox99.Text)
                    座標倍率 = 倍率 * 元座標倍率
                End If
                ' 設計図コントロール range-checks only TextBox102, so TextBox99 and TextBox103 reach CDbl
                ' here with no range test. With RadioButton45 checked together with both
                ' RadioButton24 and RadioButton21, TextBox103 is read last and its value stands.
                If 図設計図.Instance.RadioButton45.Checked And 図設計図.Instance.RadioButton21.Checked Then
                    倍率 = CDbl(図設計図.Instance.TextBox103.Text)
                    座標倍率 = 倍率 * 元座標倍率
                End If
            End If
            図設計図.Instance.RadioButton23.Checked = True
            ' Each draw call below sits between setting one of RadioButton23, 24 or 25 and a
            ' return to RadioButton23. Moving a call outside its pair changes the checked
            ' state it runs under. The RadioButton24 switch here depends on RadioButton44 of
            ' 設定表示設定 and is undone after the 円筒(外径円筒) call under the same test.
            If 設定表示設定.Instance.RadioButton44.Checked Then
                図設計図.Instance.RadioButton24.Checked = True
            End If
            ' When half the face width is less than twice 諸元20, the outer cylinder spans 段位置1
            ' to 段位置2 instead of the face positions. Example: 歯幅 = 20 and 諸元20 = 6 give 10 <
            ' 12, so the step positions are used. The same test is repeated for 外径終端 below and
            ' in the sphere-end and cone-end blocks, so change all of them together.
            If 歯幅 / 2 < 2 * 諸元20 Then
                外径始端 = 段位置1
            Else
                外径始端 = 右面位置
            End If
            ' Example: 歯幅 = 20 and 諸元20 = 4 give 10 < 8, which is false, so 外径終端 takes 左面位置 and
            ' the cylinder spans the two face positions.
            If 歯幅 / 2 < 2 * 諸元20 Then
                外径終端 = 段位置2
            Else
                外径終端 = 左面位置
            End If
            ' 外半径 was replaced just above by 外半径2, so this radius comes from 諸元値(146), not 132
            ' or 152. Unset indices stay 0. Index 3 carries the size, 4 and 5 the start and
            ' end positions along the axis, and 7 the rotation, which is always 0 here.
            Dim 外径円筒(12) As Double
            外径円筒(1) = 0
            外径円筒(3) = 外半径
            外径円筒(4) = 外径始端
            外径円筒(5) = 外径終端
            回転角 = 0
            外径円筒(7) = 回転角
            外径円筒(9) = 0
            外径円筒(10) = 1
            図設計図.Instance.円筒(外径円筒)
            ' This restores RadioButton23 under the same RadioButton44 test that switched to
            ' 24 before the outer cylinder above.
            If 設定表示設定.Instance.RadioButton44.Checked Then
                図設計図.Instance.RadioButton23.Checked = True
            End If
            ' RadioButton72 draws sphere ends and the block after it draws cone ends. They are
            ' independent Ifs, so with both options checked both sets are drawn.
            If HomeDetailSettingsForm.Instance.RadioButton72.Checked Then
                ' The sphere solids run with RadioButton24 checked only when 設定表示設定's
                ' RadioButton44 is checked. Otherwise they run under RadioButton23, which was
                ' checked before the outer cylinder.
                If 設定表示設定.Instance.RadioButton44.Checked Then
                    図設計図.Instance.RadioButton24.Checked = True
                End If
                ' The empty Then skips only the two solids. The end lines 左球端線 and 右球端線 below are
                ' drawn whatever this test gives.
                If 歯幅 / 2 < 2 * 諸元20 Then
                Else
                    ' The left sphere is centred at −球中心位置 (諸元144, read last from index 150).
                    ' Its radius is 左球半径 (index 141), and it spans 左面位置 to 左角位置. Indices 1 and
                    ' 2 take 諸元78 and 諸元79, which hold indices 102 and 103.
                    Dim 左球(12) As Double
                    左球(0) = -球中心位置
                    左球(1) = 諸元78
                    左球(2) = 諸元79
                    左球(3) = 左球半径
                    左球(4) = 左面位置
                    左球(5) = 左角位置
                    回転角 = 0
                    左球(7) = 回転角
                    左球(9) = 0
                    左球(10) = 1
                    図設計図.Instance.球(左球)
                    ' The right sphere mirrors 左球 above with +球中心位置 and 右球半径 (index 149). Keep the
                    ' two layouts in step.
                    Dim 右球(12) As Double
                    右球(0) = 球中心位置
                    右球(1) = 諸元78
                    右球(2) = 諸元79
                    右球(3) = 右球半径
                    右球(4) = 右面位置
                    右球(5) = 右角位置
                    回転角 = 0
                    右球(7) = 回転角
                    右球(9) = 0
                    右球(10) = 1
                    図設計図.Instance.球(右球)
                End If
                ' The edge lines are drawn with RadioButton25 checked, and RadioButton23 is
                ' restored after the right one.
                If 設定表示設定.Instance.RadioButton44.Checked Then
                    図設計図.Instance.RadioButton23.Checked = True
                End If
                図設計図.Instance.RadioButton25.Checked = True
                ' This draws the edge line at Z = 左角位置. It runs from X = −(外半径 − d) to +(外半径 −
                ' d), where d = 左角位置 − 左面位置. Example: 外半径 = 30, 左面位置 = −10 and 左角位置 = −8 give
                ' d = 2 and a line from X = −28 to 28 at Z = −8. Index 19 is 1 on these edge
                ' lines and the keyway lines, 0 on tolerance symbol lines, and left at 0 on
                ' dimension lines.
                Dim 左球端線(30) As Double
                左球端線(0) = -外半径 + (左角位置 - 左面位置)
                左球端線(1) = 0
                左球端線(2) = 左角位置
                左球端線(3) = 外半径 - (左角位置 - 左面位置)
                左球端線(4) = 0
                左球端線(5) = 左角位置
                左球端線(7) = 0
                左球端線(8) = 1
                左球端線(19) = 1
                図設計図.Instance.線画(左球端線)
                ' The sign is flipped relative to 左球端線 so that mirrored positions give the same
                ' length. 右面位置 = 10 and 右角位置 = 8 give 30 + (8 − 10) = 28.
                Dim 右球端線(30) As Double
                右球端線(0) = -外半径 - (右角位置 - 右面位置)
                右球端線(1) = 0
                右球端線(2) = 右角位置
                右球端線(3) = 外半径 + (右角位置 - 右面位置)
                右球端線(4) = 0
                右球端線(5) = 右角位置
                右球端線(7) = 0
                右球端線(8) = 1
                右球端線(19) = 1
                図設計図.Instance.線画(右球端線)
                図設計図.Instance.RadioButton23.Checked = True
            End If
            ' Cone ends are drawn when either RadioButton71 or RadioButton11 is checked. They
            ' use the same values as the sphere ends, including 左球半径 and 右球半径.
            If HomeDetailSettingsForm.Instance.RadioButton71.Checked Or HomeDetailSettingsForm.Instance.RadioButton11.Checked Then
                ' This is the same switch to RadioButton24 as before the sphere solids, and it is
                ' undone under the same test after the cones.
                If 設定表示設定.Instance.RadioButton44.Checked Then
                    図設計図.Instance.RadioButton24.Checked = True
                End If
                ' As for the spheres, the empty Then skips the cone solids when 歯幅 / 2 < 2 × 諸元20.
                ' The cone end lines below are still drawn.
                If 歯幅 / 2 < 2 * 諸元20 Then
                Else
                    ' This has the same layout as the left sphere 左球, passed to 円錐.
                    Dim 左円錐(12) As Double
                    左円錐(0) = -球中心位置
                    左円錐(1) = 諸元78
                    左円錐(2) = 諸元79
                    左円錐(3) = 左球半径
                    左円錐(4) = 左面位置
                    左円錐(5) = 左角位置
                    回転角 = 0
                    左円錐(7) = 回転角
                    左円錐(9) = 0
                    左円錐(10) = 1
                    図設計図.Instance.円錐(左円錐)
                    ' This has the same layout as the right sphere 右球, passed to 円錐.
                    Dim 右円錐(12) As Double
                    右円錐(0) = 球中心位置
                    右円錐(1) = 諸元78
                    右円錐(2) = 諸元79
                    右円錐(3) = 右球半径
                    右円錐(4) = 右面位置
                    右円錐(5) = 右角位置
                    回転角 = 0
                    右円錐(7) = 回転角
                    右円錐(9) = 0
                    右円錐(10) = 1
                    図設計図.Instance.円錐(右円錐)
                End If
                ' This restores RadioButton23 only when RadioButton44 is checked, as for the sphere ends.
                If 設定表示設定.Instance.RadioButton44.Checked Then
                    図設計図.Instance.RadioButton23.Checked = True
                End If
                図設計図.Instance.RadioButton25.Checked = True
                ' This is the same left edge line as 左球端線, drawn for the cone ends.
                Dim 左円錐端線(30) As Double
                左円錐端線(0) = -外半径 + (左角位置 - 左面位置)
                左円錐端線(1) = 0
                左円錐端線(2) = 左角位置
                左円錐端線(3) = 外半径 - (左角位置 - 左面位置)
                左円錐端線(4) = 0
                左円錐端線(5) = 左角位置
                左円錐端線(7) = 0
                左円錐端線(8) = 1
                左円錐端線(19) = 1
                図設計図.Instance.線画(左円錐端線)
                ' This is the same right edge line as 右球端線, with the flipped sign.
                Dim 右円錐端線(30) As Double
                右円錐端線(0) = -外半径 - (右角位置 - 右面位置)
                右円錐端線(1) = 0
                右円錐端線(2) = 右角位置
                右円錐端線(3) = 外半径 + (右角位置 - 右面位置)
                右円錐端線(4) = 0
                右円錐端線(5) = 右角位置
                右円錐端線(7) = 0
                右円錐端線(8) = 1
                右円錐端線(19) = 1
                図設計図.Instance.線画(右円錐端線)
                図設計図.Instance.RadioButton23.Checked = True
            End If
            ' 軸円筒 passes 軸径 at index 3 and sets index 8 to 1, leaving index 10 at 0; 外径円筒 does
            ' the reverse with 8 and 10. 軸半径 = 軸径 / 2 is computed only after these cylinders,
            ' for the keyway and dimensions.
            Dim 軸円筒(12) As Double
            軸円筒(1) = 0
            軸円筒(3) = 軸径
            軸円筒(4) = 軸位置1
            軸円筒(5) = 軸位置2
            回転角 = 0
            軸円筒(7) = 回転角
            軸円筒(8) = 1
            軸円筒(9) = 0
            図設計図.Instance.円筒(軸円筒)
            ' The step cylinder leaves both index 8 and index 10 at 0.
            Dim 段円筒(12) As Double
            段円筒(1) = 0
            段円筒(3) = 段半径
            段円筒(4) = 段位置1
            段円筒(5) = 段位置2
            回転角 = 0
            段円筒(7) = 回転角
            段円筒(9) = 0
            図設計図.Instance.円筒(段円筒)
            軸半径 = 軸径 / 2
            ' RadioButton92 turns on the keyway. The same test guards the depth and width
            ' dimensions further down, and those reuse キー溝位置, キー溝半幅 and キー角度 assigned only
            ' here. キー角度 = Asin(キー溝半幅 / 軸半径) needs キー溝半幅 ≤ 軸半径; beyond that Math.Asin returns
            ' NaN. Example: 軸半径 = 10 and 半幅 = 3 give キー角度 ≈ 0.3047 rad. キー底距離 = 10 × cos
            ' 0.3047 ≈ 9.54, the X at which a keyway side at Y = 3 meets the bore circle.
            ' 設計図コントロール refuses the drawing before this point when TextBox151 or TextBox150
            ' is not numeric.
            If HomeDetailSettingsForm.Instance.RadioButton92.Checked Then
                矢先長さ = 2
                矢先幅 = 3 * 矢先長さ / 8
                補助線長さ1 = 5
                補助線長さ2 = 5
                キー溝位置 = CDbl(HomeDetailSettingsForm.Instance.TextBox151.Text)
                キー溝半幅 = CDbl(HomeDetailSettingsForm.Instance.TextBox150.Text)
                寸法X = 軸半径
                寸法Y = 0
                寸法Z = 歯幅 / 2
                始X = CSng(-キー溝位置)
                始Y = CSng(寸法Y)
                始Z = CSng(寸法Z)
                終X = 始X
                終Y = CSng(始Y + キー溝半幅)
                終Z = 始Z
                キー角度 = Math.Asin(キー溝半幅 / 軸半径)
                キー底距離 = 軸半径 * Math.Cos(キー角度)
                ' With キー溝位置 = 12, キー溝半幅 = 3 and 歯幅 = 20, キー線1 goes from (−12, 0, 10) to (−12, 3,
                ' 10). It crosses half the keyway in Y at its bottom, on the face Z = 10.
                Dim キー線1(30) As Double
                キー線1(0) = 始X
                キー線1(1) = 始Y
                キー線1(2) = 始Z
                キー線1(3) = 終X
                キー線1(4) = 終Y
                キー線1(5) = 終Z
                キー線1(7) = 0
                キー線1(8) = 1
                キー線1(19) = 1
                図設計図.Instance.線画(キー線1)
                ' This mirrors キー線1 onto the face Z = −歯幅/2.
                Dim キー線2(30) As Double
                キー線2(0) = 始X
                キー線2(1) = 始Y
                キー線2(2) = -始Z
                キー線2(3) = 終X
                キー線2(4) = 終Y
                キー線2(5) = -終Z
                キー線2(7) = 0
                キー線2(8) = 1
                キー線2(19) = 1
                図設計図.Instance.線画(キー線2)
                ' キー線3 runs the keyway bottom along Z at Y = 0, from (−12, 0, 10) to (−12, 0, −10)
                ' in the same example.
                Dim キー線3(30) As Double
                キー線3(0) = 始X
                キー線3(1) = 始Y
                キー線3(2) = 始Z
                キー線3(3) = 始X
                キー線3(4) = 始Y
                キー線3(5) = -始Z
                キー線3(7) = 0
                キー線3(8) = 1
                キー線3(19) = 1
                図設計図.Instance.線画(キー線3)
                ' キー線4 runs along Z at the keyway side Y = キー溝半幅, from (−12, 3, 10) to (−12, 3,
                ' −10).
                Dim キー線4(30) As Double
                キー線4(0) = 終X
                キー線4(1) = 終Y
                キー線4(2) = 終Z
                キー線4(3) = 終X
                キー線4(4) = 終Y
                キー線4(5) = -終Z
                キー線4(7) = 0
                キー線4(8) = 1
                キー線4(19) = 1
                図設計図.Instance.線画(キー線4)
                ' With 軸半径 = 10, キー線5 runs along X at Y = 3 from the keyway bottom X = −12 to X =
                ' −9.54 on the bore circle. キー線5 to キー線7 are drawn only at Y = +キー溝半幅; no line is
                ' drawn at Y = −キー溝半幅.
                Dim キー線5(30) As Double
                キー線5(0) = 終X
                キー線5(1) = 終Y
                キー線5(2) = 終Z
                キー線5(3) = -キー底距離
                キー線5(4) = 終Y
                キー線5(5) = 終Z
                キー線5(7) = 0
                キー線5(8) = 1
                キー線5(19) = 1
                図設計図.Instance.線画(キー線5)
                ' キー線6 is キー線5 moved to the face Z = −歯幅/2, from (−12, 3, −10) to (−9.54, 3, −10).
                Dim キー線6(30) As Double
                キー線6(0) = 終X
                キー線6(1) = 終Y
                キー線6(2) = -終Z
                キー線6(3) = -キー底距離
                キー線6(4) = 終Y
                キー線6(5) = -終Z
                キー線6(7) = 0
                キー線6(8) = 1
                キー線6(19) = 1
                図設計図.Instance.線画(キー線6)
                ' キー線7 runs along Z at X = −キー底距離 and Y = 3, from Z = 10 to −10, where the keyway
                ' side meets the bore.
                Dim キー線7(30) As Double
                キー線7(0) = -キー底距離
                キー線7(1) = 終Y
                キー線7(2) = 終Z
                キー線7(3) = -キー底距離
                キー線7(4) = 終Y
                キー線7(5) = -終Z
                キー線7(7) = 0
                キー線7(8) = 1
                キー線7(19) = 1
                図設計図.Instance.線画(キー線7)
            End If
            ' The Then branch is empty on purpose: RadioButton90 skips the bore cylinder. The
            ' same option moves datum A onto the axis (A位置X = 0) and suppresses leader segment 1
            ' in the tolerance-symbol loops. For this one call TextBox91 and TextBox90 are set to 0 and π − キー角度,
            ' then restored, so the restore must stay after the 円筒 call. With キー角度 ≈ 0.3047
            ' the second value is ≈ 2.837. If RadioButton92 is off, キー角度 stays 0 and the value
            ' is π. The saved values pass through Single, so text with more than about 7
            ' significant digits comes back rounded. CSng throws when the original text is not
            ' numeric.
            If HomeDetailSettingsForm.Instance.RadioButton90.Checked Then
            Else
                元開始角 = CSng(図設計図.Instance.TextBox91.Text)
                元終了角 = CSng(図設計図.Instance.TextBox90.Text)
                図設計図.Instance.TextBox91.Text = CStr(0)
                図設計図.Instance.TextBox90.Text = CStr(円周率 - キー角度)
                ' The bore cylinder spans 段位置1 to 段位置2 at 軸半径, with the angle range set just
                ' above.
                Dim 軸半径円筒(12) As Double
                軸半径円筒(1) = 0
                軸半径円筒(3) = 軸半径
                軸半径円筒(4) = 段位置1
                軸半径円筒(5) = 段位置2
                回転角 = 0
                軸半径円筒(7) = 回転角
                軸半径円筒(9) = 0
                軸半径円筒(10) = 1
                図設計図.Instance.円筒(軸半径円筒)
                図設計図.Instance.TextBox91.Text = CStr(元開始角)
                図設計図.Instance.TextBox90.Text = CStr(元終了角)
            End If
            図設計図.Instance.RadioButton25.Checked = True
            矢先長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
            矢先幅 = 3 * 矢先長さ / 8
            補助線長さ1 = 5 / (倍率 / 3.5) * (表示寸法 / 50)
            補助線長さ2 = 5 / (倍率 / 3.5) * (表示寸法 / 50)
            寸法X = -外半径
            寸法Y = 0
            寸法Z = 歯幅 / 2
            始X = CSng(寸法X)
            始Y = CSng(寸法Y)
            始Z = CSng(寸法Z + 補助線長さ2)
            終X = -始X
            終Y = 始Y
            終Z = 始Z
            ' This is the outer-diameter dimension. The dimension line lies at Z = 歯幅/2 +
            ' 補助線長さ2 and runs from X = −外半径 to +外半径. Each extension line drops 補助線長さ2 back to
            ' the face. With f = 1 the arrowheads are 2 long and 0.75 wide, since 矢先幅 is 3/8
            ' of 矢先長さ.
            Dim 外径補助線1(30) As Double
            外径補助線1(0) = 始X
            外径補助線1(1) = 始Y
            外径補助線1(2) = 始Z
            外径補助線1(3) = 始X
            外径補助線1(4) = 始Y
            外径補助線1(5) = 始Z - 補助線長さ2
            外径補助線1(7) = 0
            外径補助線1(8) = 1
            図設計図.Instance.線画(外径補助線1)
            ' With 外半径 = 30, 歯幅 = 20 and f = 1, this second extension line runs at X = 30 from Z =
            ' 15 down to the face Z = 10. 外径補助線1 is its mirror at X = −30.
            Dim 外径補助線2(30) As Double
            外径補助線2(0) = 終X
            外径補助線2(1) = 終Y
            外径補助線2(2) = 終Z
            外径補助線2(3) = 終X
            外径補助線2(4) = 終Y
            外径補助線2(5) = 終Z - 補助線長さ2
            外径補助線2(7) = 0
            外径補助線2(8) = 1
            図設計図.Instance.線画(外径補助線2)
            ' In the same example the dimension line runs from (−30, 15) to (30, 15).
            Dim 外径寸法線(30) As Double
            外径寸法線(0) = 始X
            外径寸法線(1) = 始Y
            外径寸法線(2) = 始Z
            外径寸法線(3) = 終X
            外径寸法線(4) = 終Y
            外径寸法線(5) = 終Z
            外径寸法線(7) = 0
            外径寸法線(8) = 1
            図設計図.Instance.線画(外径寸法線)
            ' Arrowhead tips sit on the dimension-line ends. The barbs run 矢先長さ inward along X
            ' and ±矢先幅 in Z; 外径矢先3 and 外径矢先4 mirror them at the other end.
            Dim 外径矢先1(30) As Double
            外径矢先1(0) = 始X
            外径矢先1(1) = 始Y
            外径矢先1(2) = 始Z
            外径矢先1(3) = 始X + 矢先長さ
            外径矢先1(4) = 始Y
            外径矢先1(5) = 始Z + 矢先幅
            外径矢先1(7) = 0
            外径矢先1(8) = 1
            図設計図.Instance.線画(外径矢先1)
            ' 外径矢先2 is the lower barb at the −X end, from (−30, 15) to (−28, 14.25) in the
            ' example.
            Dim 外径矢先2(30) As Double
            外径矢先2(0) = 始X
            外径矢先2(1) = 始Y
            外径矢先2(2) = 始Z
            外径矢先2(3) = 始X + 矢先長さ
            外径矢先2(4) = 始Y
            外径矢先2(5) = 始Z - 矢先幅
            外径矢先2(7) = 0
            外径矢先2(8) = 1
            図設計図.Instance.線画(外径矢先2)
            ' At the +X end the barbs run back toward −X: 外径矢先3 goes from (30, 15) to (28, 15.75).
            Dim 外径矢先3(30) As Double
            外径矢先3(0) = 終X
            外径矢先3(1) = 終Y
            外径矢先3(2) = 終Z
            外径矢先3(3) = 終X - 矢先長さ
            外径矢先3(4) = 終Y
            外径矢先3(5) = 終Z + 矢先幅
            外径矢先3(7) = 0
            外径矢先3(8) = 1
            図設計図.Instance.線画(外径矢先3)
            ' 外径矢先4 is the lower barb at the +X end, from (30, 15) to (28, 14.25).
            Dim 外径矢先4(30) As Double
            外径矢先4(0) = 終X
            外径矢先4(1) = 終Y
            外径矢先4(2) = 終Z
            外径矢先4(3) = 終X - 矢先長さ
            外径矢先4(4) = 終Y
            外径矢先4(5) = 終Z - 矢先幅
            外径矢先4(7) = 0
            外径矢先4(8) = 1
            図設計図.Instance.線画(外径矢先4)
            寸法値 = 終X - 始X
            文字間隔 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
            上公差 = HomeDetailSettingsForm.Instance.TextBox2.Text
            下公差 = HomeDetailSettingsForm.Instance.TextBox5.Text
            丸め桁 = 100
            丸め値 = 寸法値
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            ' This rounds to two decimals. Int floors the value, and only a fraction strictly
            ' above 0.5 rounds up, so an exact half goes down: 0.125 → 12.5 → 12 → 0.12.
            ' Negative values floor first: −1.234 → −123.4 → −124, the fraction 0.6 rounds up
            ' to −123, giving −1.23. The same block repeats in the four dimensions below; keep
            ' them identical.
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            寸法値 = 丸め値
            ' Index 8 is 1 on every dimension text and 0 on the tolerance-symbol letters. The
            ' value sits at X = 0, 文字間隔 beyond the dimension line, with the "φ " prefix.
            Dim 外径文字(12) As Object
            外径文字(0) = 0
            外径文字(1) = 始Y
            外径文字(2) = 始Z + 文字間隔
            外径文字(3) = "φ " & 寸法値
            外径文字(8) = 1
            図設計図.Instance.文字(外径文字)
            ' The tolerance offsets scale with 5 / 倍率 only, not with 表示寸法. With 倍率 = 5 both
            ' texts sit 6 right of X = 0, and the upper one sits 1 higher. Both are placed
            ' whatever TextBox2 and TextBox5 hold.
            Dim 外径上文字(12) As Object
            外径上文字(0) = 6 * (5 / 倍率)
            外径上文字(1) = 始Y
            外径上文字(2) = 始Z + 文字間隔 + 1 * (5 / 倍率)
            外径上文字(3) = 上公差
            外径上文字(8) = 1
            図設計図.Instance.文字(外径上文字)
            ' The lower tolerance shares the value text's Z and is shifted 6 × (5 / 倍率) in X. With
            ' RadioButton17 off, 倍率 = 1, so it sits at X = 30, while 文字間隔 = 7 when 表示寸法 = 50.
            Dim 外径下文字(12) As Object
            外径下文字(0) = 0 + 6 * (5 / 倍率)
            外径下文字(1) = 始Y
            外径下文字(2) = 始Z + 文字間隔
            外径下文字(3) = 下公差
            外径下文字(8) = 1
            図設計図.Instance.文字(外径下文字)
            図設計図.Instance.RadioButton23.Checked = True
            図設計図.Instance.RadioButton25.Checked = True
            矢先幅 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
            矢先長さ = 3 * 矢先幅 / 8
            補助線長さ1 = 5 / (倍率 / 3.5) * (表示寸法 / 50)
            補助線長さ2 = 5 / (倍率 / 3.5) * (表示寸法 / 50)
            寸法X = -外半径
            寸法Y = 0
            寸法Z = 歯幅 / 2
            始X = CSng(寸法X - 補助線長さ1)
            始Y = CSng(寸法Y)
            始Z = CSng(寸法Z)
            終X = 始X
            終Y = 始Y
            終Z = -始Z
            ' This is the width dimension. Here 矢先幅 = 2f lies along Z and 矢先長さ = 3/8 of it
            ' lies across X, the reverse of the diameter arrowheads, because this dimension
            ' line runs along Z. The line lies 補助線長さ1 outside X = −外半径 and runs from Z = 歯幅/2
            ' to −歯幅/2. The extension lines reach back to X = −外半径.
            Dim 幅補助線1(30) As Double
            幅補助線1(0) = 始X
            幅補助線1(1) = 始Y
            幅補助線1(2) = 始Z
            幅補助線1(3) = 始X + 補助線長さ1
            幅補助線1(4) = 始Y
            幅補助線1(5) = 始Z
            幅補助線1(7) = 0
            幅補助線1(8) = 1
            図設計図.Instance.線画(幅補助線1)
            ' With 外半径 = 30, 歯幅 = 20 and f = 1 the dimension line is at X = −35. 幅補助線2 runs at Z =
            ' −10 from X = −30 out to −35, and 幅補助線1 does the same at Z = 10.
            Dim 幅補助線2(30) As Double
            幅補助線2(0) = 終X + 補助線長さ1
            幅補助線2(1) = 終Y
            幅補助線2(2) = 終Z
            幅補助線2(3) = 終X
            幅補助線2(4) = 終Y
            幅補助線2(5) = 終Z
            幅補助線2(7) = 0
            幅補助線2(8) = 1
            図設計図.Instance.線画(幅補助線2)
            ' In the example the dimension line runs along Z at X = −35, from Z = 10 to −10.
            Dim 幅寸法線(30) As Double
            幅寸法線(0) = 始X
            幅寸法線(1) = 始Y
            幅寸法線(2) = 始Z
            幅寸法線(3) = 終X
            幅寸法線(4) = 終Y
            幅寸法線(5) = 終Z
            幅寸法線(7) = 0
            幅寸法線(8) = 1
            図設計図.Instance.線画(幅寸法線)
            ' At the upper end both barbs go −矢先幅 in Z and ±矢先長さ in X; 幅矢先3 and 幅矢先4 do the same
            ' toward +Z at the lower end.
            Dim 幅矢先1(30) As Double
            幅矢先1(0) = 始X
            幅矢先1(1) = 始Y
            幅矢先1(2) = 始Z
            幅矢先1(3) = 始X + 矢先長さ
            幅矢先1(4) = 始Y
            幅矢先1(5) = 始Z - 矢先幅
            幅矢先1(7) = 0
            幅矢先1(8) = 1
            図設計図.Instance.線画(幅矢先1)
            ' 幅矢先2 goes from (−35, 10) to (−35.75, 8), the mirror of 幅矢先1 across the line X = −35.
            Dim 幅矢先2(30) As Double
            幅矢先2(0) = 始X
            幅矢先2(1) = 始Y
            幅矢先2(2) = 始Z
            幅矢先2(3) = 始X - 矢先長さ
            幅矢先2(4) = 始Y
            幅矢先2(5) = 始Z - 矢先幅
            幅矢先2(7) = 0
            幅矢先2(8) = 1
            図設計図.Instance.線画(幅矢先2)
            ' At the lower end Z = −10 the barbs point back toward +Z: 幅矢先3 goes from (−35, −10)
            ' to (−35.75, −8).
            Dim 幅矢先3(30) As Double
            幅矢先3(0) = 終X
            幅矢先3(1) = 終Y
            幅矢先3(2) = 終Z
            幅矢先3(3) = 終X - 矢先長さ
            幅矢先3(4) = 終Y
            幅矢先3(5) = 終Z + 矢先幅
            幅矢先3(7) = 0
            幅矢先3(8) = 1
            図設計図.Instance.線画(幅矢先3)
            ' 幅矢先4 goes from (−35, −10) to (−34.25, −8).
            Dim 幅矢先4(30) As Double
            幅矢先4(0) = 終X
            幅矢先4(1) = 終Y
            幅矢先4(2) = 終Z
            幅矢先4(3) = 終X + 矢先長さ
            幅矢先4(4) = 終Y
            幅矢先4(5) = 終Z + 矢先幅
            幅矢先4(7) = 0
            幅矢先4(8) = 1
            図設計図.Instance.線画(幅矢先4)
            寸法値 = 始Z - 終Z
            文字間隔 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
            丸め桁 = 100
            丸め値 = 寸法値
            丸め値 *= 丸め桁
            丸め整数 = Int(丸め値)
            ' A width that Single holds exactly stays exact. 歯幅 = 20.125 gives 始Z = 10.0625 and
            ' 寸法値 = 20.125. Then 2012.5 floors to 2012, and the exact half does not round up, so
            ' the text shows 20.12.
            If 丸め値 - 丸め整数 > 0.5 Then
                丸め整数 += 1
            End If
            丸め値 = 丸め整数 / 丸め桁
            寸法値 = 丸め値
            ' 寸法値 = 始Z − 終Z, which is 歯幅 carried through Single. The text is placed 文字間隔
            ' outside the dimension line at Z = 0. The value goes into the Object slot as a
            ' number, not as text.
            Dim 幅文字(12) As Object
            幅文字(0) = 始X - 文字間隔
            幅文字(1) = 始Y
            幅文字(2) = 0
            幅文字(3) = 寸法値
            幅文字(8) = 1
            図設計図.Instance.文字(幅文字)
            図設計図.Instance.RadioButton23.Checked = True
            ' This is the keyway depth dimension. The dimension line runs along X at Y =
            ' −補助線長さ2 on the face Z = 歯幅/2, from the axis X = 0 to X = −キー溝位置. Only the keyway
            ' end gets an extension line, which reaches up to Y = 0. 寸法値 = −終X equals キー溝位置
            ' and is shown with the "φ " prefix. The tolerances come from TextBox137 and
            ' TextBox138.
            If HomeDetailSettingsForm.Instance.RadioButton92.Checked Then
                図設計図.Instance.RadioButton24.Checked = True
                矢先長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                矢先幅 = 3 * 矢先長さ / 8
                補助線長さ1 = 5 / (倍率 / 3.5) * (表示寸法 / 50)
                補助線長さ2 = 5 / (倍率 / 3.5) * (表示寸法 / 50)
                上公差 = HomeDetailSettingsForm.Instance.TextBox137.Text
                下公差 = HomeDetailSettingsForm.Instance.TextBox138.Text
                寸法X = 軸半径
                寸法Y = 0
                寸法Z = 歯幅 / 2
                始X = 0
                始Y = CSng(寸法Y - 補助線長さ2)
                始Z = CSng(寸法Z)
                終X = CSng(始X - キー溝位置)
                終Y = 始Y
                終Z = 始Z
                ' With キー溝位置 = 12, 歯幅 = 20 and f = 1 the dimension line lies at Y = −5. キー補助線 runs
                ' at X = −12 from Y = −5 up to 0 on the face Z = 10.
                Dim キー補助線(30) As Double
                キー補助線(0) = 終X
                キー補助線(1) = 終Y
                キー補助線(2) = 終Z
                キー補助線(3) = 終X
                キー補助線(4) = 終Y + 補助線長さ2
                キー補助線(5) = 終Z
                キー補助線(7) = 0
                キー補助線(8) = 1
                図設計図.Instance.線画(キー補助線)
                ' In the example the line runs from (0, −5) on the axis to (−12, −5), with
                ' coordinates given as X and Y.
                Dim キー寸法線(30) As Double
                キー寸法線(0) = 始X
                キー寸法線(1) = 始Y
                キー寸法線(2) = 始Z
                キー寸法線(3) = 終X
                キー寸法線(4) = 終Y
                キー寸法線(5) = 終Z
                キー寸法線(7) = 0
                キー寸法線(8) = 1
                図設計図.Instance.線画(キー寸法線)
                ' The arrowhead at the axis end has barbs 矢先長さ toward −X and ±矢先幅 in Y; キー矢先3
                ' and キー矢先4 point back toward +X at the keyway end.
                Dim キー矢先1(30) As Double
                キー矢先1(0) = 始X
                キー矢先1(1) = 始Y
                キー矢先1(2) = 始Z
                キー矢先1(3) = 始X - 矢先長さ
                キー矢先1(4) = 始Y + 矢先幅
                キー矢先1(5) = 始Z
                キー矢先1(7) = 0
                キー矢先1(8) = 1
                図設計図.Instance.線画(キー矢先1)
                ' キー矢先2 is the lower barb at the axis end, from (0, −5) to (−2, −5.75) in the
                ' example. キー矢先1 ends at (−2, −4.25).
                Dim キー矢先2(30) As Double
                キー矢先2(0) = 始X
                キー矢先2(1) = 始Y
                キー矢先2(2) = 始Z
                キー矢先2(3) = 始X - 矢先長さ
                キー矢先2(4) = 始Y - 矢先幅
                キー矢先2(5) = 始Z
                キー矢先2(7) = 0
                キー矢先2(8) = 1
                図設計図.Instance.線画(キー矢先2)
                ' キー矢先3 goes from (−12, −5) to (−10, −4.25).
                Dim キー矢先3(30) As Double
                キー矢先3(0) = 終X
                キー矢先3(1) = 終Y
                キー矢先3(2) = 終Z
                キー矢先3(3) = 終X + 矢先長さ
                キー矢先3(4) = 終Y + 矢先幅
                キー矢先3(5) = 終Z
                キー矢先3(7) = 0
                キー矢先3(8) = 1
                図設計図.Instance.線画(キー矢先3)
                ' キー矢先4 goes from (−12, −5) to (−10, −5.75).
                Dim キー矢先4(30) As Double
                キー矢先4(0) = 終X
                キー矢先4(1) = 終Y
                キー矢先4(2) = 終Z
                キー矢先4(3) = 終X + 矢先長さ
                キー矢先4(4) = 終Y - 矢先幅
                キー矢先4(5) = 終Z
                キー矢先4(7) = 0
                キー矢先4(8) = 1
                図設計図.Instance.線画(キー矢先4)
                寸法値 = -終X
                文字間隔 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                丸め桁 = 100
                丸め値 = 寸法値
                丸め値 *= 丸め桁
                丸め整数 = Int(丸め値)
                ' 終X passed through Single, so キー溝位置 = 12.345 is held as about 12.3450003. Times
                ' 100 this is 1234.50003, whose fraction exceeds 0.5, so it rounds up to 1235 and
                ' prints "φ 12.35".
                If 丸め値 - 丸め整数 > 0.5 Then
                    丸め整数 += 1
                End If
                丸め値 = 丸め整数 / 丸め桁
                寸法値 = 丸め値
                ' The text sits at three quarters of the distance from the axis. With キー溝位置 =
                ' 12 that is X = −9, and the tolerances sit a further 5 × (5 / 倍率) to the
                ' right.
                Dim キー文字(12) As Object
                キー文字(0) = 3 * 終X / 4
                キー文字(1) = 終Y + 文字間隔
                キー文字(2) = 始Z
                キー文字(3) = "φ " & 寸法値
                キー文字(8) = 1
                図設計図.Instance.文字(キー文字)
                ' Take キー溝位置 = 12 and 倍率 = 5 with 表示寸法 = 50, so f = 0.7. The value text then sits
                ' at Y = −3.5 + 1.4 = −2.1, and the upper tolerance at (−4, −1.1).
                Dim キー上文字(12) As Object
                キー上文字(0) = 3 * 終X / 4 + 5 * (5 / 倍率)
                キー上文字(1) = 終Y + 文字間隔 + 1 * (5 / 倍率)
                キー上文字(2) = 終Z
                キー上文字(3) = 上公差
                キー上文字(8) = 1
                図設計図.Instance.文字(キー上文字)
                ' The lower tolerance takes the upper one's X and the value text's Y, which is
                ' (−4, −2.1) in that example.
                Dim キー下文字(12) As Object
                キー下文字(0) = 3 * 終X / 4 + 5 * (5 / 倍率)
                キー下文字(1) = 終Y + 文字間隔
                キー下文字(2) = 終Z
                キー下文字(3) = 下公差
                キー下文字(8) = 1
                図設計図.Instance.文字(キー下文字)
                図設計図.Instance.RadioButton23.Checked = True
            End If
            ' 矢先長さ = 3 × 矢先長さ / 8 reuses the keyway depth block's value under this same condition. With
            ' f = 1 it becomes 2 × 3 / 8 = 0.75, while 矢先幅 is 2. The arrowheads below use half
            ' of each, 0.375 and 1. The dimension line lies at X = −外半径 − キー幅補助長さ and spans Y
            ' = −キー溝半幅 to +キー溝半幅. 寸法値 is 2 × キー溝半幅, and the tolerances come from TextBox148
            ' and TextBox149.
            If HomeDetailSettingsForm.Instance.RadioButton92.Checked Then
                図設計図.Instance.RadioButton24.Checked = True
                キー幅補助長さ = 5
                キー幅半値 = キー溝半幅
                キー幅補助長さ = キー幅補助長さ / (倍率 / 3.5) * (表示寸法 / 50)
                矢先幅 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                矢先長さ = 3 * 矢先長さ / 8
                文字間隔 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                上公差 = HomeDetailSettingsForm.Instance.TextBox148.Text
                下公差 = HomeDetailSettingsForm.Instance.TextBox149.Text
                寸法X = -外半径
                寸法Y = 0
                寸法Z = 歯幅 / 2
                始X = CSng(寸法X - キー幅補助長さ)
                始Y = CSng(寸法Y - キー幅半値)
                始Z = CSng(寸法Z)
                終X = 始X
                終Y = CSng(寸法Y + キー幅半値)
                終Z = 始Z
                ' Only the +Y side gets an extension line. It runs from the keyway bottom X =
                ' −キー溝位置 out to the dimension line at Y = +キー溝半幅.
                Dim キー幅補助線(30) As Double
                キー幅補助線(0) = -キー溝位置
                キー幅補助線(1) = 終Y
                キー幅補助線(2) = 終Z
                キー幅補助線(3) = 終X
                キー幅補助線(4) = 終Y
                キー幅補助線(5) = 終Z
                キー幅補助線(7) = 0
                キー幅補助線(8) = 1
                図設計図.Instance.線画(キー幅補助線)
                ' The dimension line spans the full keyway width, from Y = −終Y to +終Y.
                Dim キー幅寸法線(30) As Double
                キー幅寸法線(0) = 終X
                キー幅寸法線(1) = -終Y
                キー幅寸法線(2) = 終Z
                キー幅寸法線(3) = 終X
                キー幅寸法線(4) = 終Y
                キー幅寸法線(5) = 終Z
                キー幅寸法線(7) = 0
                キー幅寸法線(8) = 1
                図設計図.Instance.線画(キー幅寸法線)
                ' Arrowheads are drawn only at the +Y end, using half of 矢先長さ and half of 矢先幅.
                Dim キー幅矢先1(30) As Double
                キー幅矢先1(0) = 終X
                キー幅矢先1(1) = 終Y
                キー幅矢先1(2) = 終Z
                キー幅矢先1(3) = 終X + 矢先長さ * 0.5
                キー幅矢先1(4) = 終Y - 矢先幅 * 0.5
                キー幅矢先1(5) = 終Z
                キー幅矢先1(7) = 0
                キー幅矢先1(8) = 1
                図設計図.Instance.線画(キー幅矢先1)
                ' With f = 1, 外半径 = 30 and キー溝半幅 = 3 the barbs start at (−35, 3). キー幅矢先2 ends at
                ' (−35.375, 2) and キー幅矢先1 at (−34.625, 2), both toward −Y.
                Dim キー幅矢先2(30) As Double
                キー幅矢先2(0) = 終X
                キー幅矢先2(1) = 終Y
                キー幅矢先2(2) = 終Z
                キー幅矢先2(3) = 終X - 矢先長さ * 0.5
                キー幅矢先2(4) = 終Y - 矢先幅 * 0.5
                キー幅矢先2(5) = 終Z
                キー幅矢先2(7) = 0
                キー幅矢先2(8) = 1
                図設計図.Instance.線画(キー幅矢先2)
                寸法値 = キー幅半値 * 2
                文字間隔 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                丸め桁 = 100
                丸め値 = 寸法値
                丸め値 *= 丸め桁
                丸め整数 = Int(丸め値)
                ' 寸法値 = 2 × キー幅半値 comes from the Double, not from the Single 終Y, so キー溝半幅 = 3
                ' prints as 6.
                If 丸め値 - 丸め整数 > 0.5 Then
                    丸め整数 += 1
                End If
                丸め値 = 丸め整数 / 丸め桁
                寸法値 = 丸め値
                ' The X offset of 3 is a fixed drawing length and does not follow f.
                Dim キー幅文字(12) As Object
                キー幅文字(0) = 終X - 3
                キー幅文字(1) = 終Y + 文字間隔
                キー幅文字(2) = 終Z
                キー幅文字(3) = 寸法値
                キー幅文字(8) = 1
                図設計図.Instance.文字(キー幅文字)
                ' Unlike the other tolerance texts, these two sit at the line's own X = 終X with no
                ' 5 × (5 / 倍率) shift. The upper one is 1 × (5 / 倍率) above the lower.
                Dim キー幅上文字(12) As Object
                キー幅上文字(0) = 終X
                キー幅上文字(1) = 終Y + 文字間隔 + 1 * (5 / 倍率)
                キー幅上文字(2) = 終Z
                キー幅上文字(3) = 上公差
                キー幅上文字(8) = 1
                図設計図.Instance.文字(キー幅上文字)
                ' The lower tolerance shares キー幅文字's Y and sits 3 further toward +X than that
                ' text.
                Dim キー幅下文字(12) As Object
                キー幅下文字(0) = 終X
                キー幅下文字(1) = 終Y + 文字間隔
                キー幅下文字(2) = 終Z
                キー幅下文字(3) = 下公差
                キー幅下文字(8) = 1
                図設計図.Instance.文字(キー幅下文字)
                図設計図.Instance.RadioButton23.Checked = True
            End If
            ' This draws the bore diameter unless RadioButton90 is checked. 補助線長さ2 is not
            ' reassigned in this block; it still holds 5f from an earlier dimension, so the
            ' dimension line sits 2 × 5f = 10f below Y = 0. The line runs from X = 軸半径 to
            ' −軸半径. 寸法値 = 2 × 始X reproduces 軸径 through a Single, and the tolerances come from
            ' TextBox126 and TextBox127.
            If HomeDetailSettingsForm.Instance.RadioButton90.Checked Then
            Else
                図設計図.Instance.RadioButton24.Checked = True
                寸法X = 軸半径
                寸法Y = 0
                寸法Z = 歯幅 / 2
                矢先長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                矢先幅 = 3 * 矢先長さ / 8
                上公差 = HomeDetailSettingsForm.Instance.TextBox126.Text
                下公差 = HomeDetailSettingsForm.Instance.TextBox127.Text
                始X = CSng(寸法X)
                始Y = CSng(寸法Y - 2 * 補助線長さ2)
                始Z = CSng(寸法Z)
                終X = -始X
                終Y = 始Y
                終Z = 始Z
                ' This extension line runs at X = 軸半径 from the dimension line up to Y = 0.
                Dim 軸径補助線1(30) As Double
                軸径補助線1(0) = 始X
                軸径補助線1(1) = 始Y
                軸径補助線1(2) = 始Z
                軸径補助線1(3) = 始X
                軸径補助線1(4) = 始Y + 2 * 補助線長さ2
                軸径補助線1(5) = 始Z
                軸径補助線1(7) = 0
                軸径補助線1(8) = 1
                図設計図.Instance.線画(軸径補助線1)
                ' The second extension line at X = −軸半径 depends on RadioButton91. The
                ' dimension line and both arrowhead pairs are drawn either way.
                If HomeDetailSettingsForm.Instance.RadioButton91.Checked Then
                    ' With 軸半径 = 10 and f = 1 this line runs at X = −10 from Y = −10 up to 0, on
                    ' the face Z = 歯幅/2.
                    Dim 軸径補助線2(30) As Double
                    軸径補助線2(0) = -始X
                    軸径補助線2(1) = 始Y
                    軸径補助線2(2) = 始Z
                    軸径補助線2(3) = -始X
                    軸径補助線2(4) = 始Y + 2 * 補助線長さ2
                    軸径補助線2(5) = 始Z
                    軸径補助線2(7) = 0
                    軸径補助線2(8) = 1
                    図設計図.Instance.線画(軸径補助線2)
                End If
                ' In the example the line runs from (10, −10) to (−10, −10).
                Dim 軸径寸法線(30) As Double
                軸径寸法線(0) = 始X
                軸径寸法線(1) = 始Y
                軸径寸法線(2) = 始Z
                軸径寸法線(3) = 終X
                軸径寸法線(4) = 終Y
                軸径寸法線(5) = 終Z
                軸径寸法線(7) = 0
                軸径寸法線(8) = 1
                図設計図.Instance.線画(軸径寸法線)
                ' Arrowheads at X = 軸半径 have barbs toward −X; those at −軸半径 (軸径矢先3, 軸径矢先4) have
                ' barbs toward +X, all ±矢先幅 in Y.
                Dim 軸径矢先1(30) As Double
                軸径矢先1(0) = 始X
                軸径矢先1(1) = 始Y
                軸径矢先1(2) = 始Z
                軸径矢先1(3) = 始X - 矢先長さ
                軸径矢先1(4) = 始Y + 矢先幅
                軸径矢先1(5) = 始Z
                軸径矢先1(7) = 0
                軸径矢先1(8) = 1
                図設計図.Instance.線画(軸径矢先1)
                ' 軸径矢先2 goes from (10, −10) to (8, −10.75), and 軸径矢先1 ends at (8, −9.25).
                Dim 軸径矢先2(30) As Double
                軸径矢先2(0) = 始X
                軸径矢先2(1) = 始Y
                軸径矢先2(2) = 始Z
                軸径矢先2(3) = 始X - 矢先長さ
                軸径矢先2(4) = 始Y - 矢先幅
                軸径矢先2(5) = 始Z
                軸径矢先2(7) = 0
                軸径矢先2(8) = 1
                図設計図.Instance.線画(軸径矢先2)
                ' 軸径矢先3 goes from (−10, −10) to (−8, −9.25).
                Dim 軸径矢先3(30) As Double
                軸径矢先3(0) = -始X
                軸径矢先3(1) = 始Y
                軸径矢先3(2) = 始Z
                軸径矢先3(3) = -始X + 矢先長さ
                軸径矢先3(4) = 始Y + 矢先幅
                軸径矢先3(5) = 始Z
                軸径矢先3(7) = 0
                軸径矢先3(8) = 1
                図設計図.Instance.線画(軸径矢先3)
                ' 軸径矢先4 goes from (−10, −10) to (−8, −10.75).
                Dim 軸径矢先4(30) As Double
                軸径矢先4(0) = -始X
                軸径矢先4(1) = 始Y
                軸径矢先4(2) = 始Z
                軸径矢先4(3) = -始X + 矢先長さ
                軸径矢先4(4) = 始Y - 矢先幅
                軸径矢先4(5) = 始Z
                軸径矢先4(7) = 0
                軸径矢先4(8) = 1
                図設計図.Instance.線画(軸径矢先4)
                寸法値 = 2 * 始X
                文字間隔 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                丸め桁 = 100
                丸め値 = 寸法値
                丸め値 *= 丸め桁
                丸め整数 = Int(丸め値)
                ' 寸法値 = 2 × 始X doubles a Single, so 軸径 = 20 gives exactly 20 and prints "φ 20".
                If 丸め値 - 丸め整数 > 0.5 Then
                    丸め整数 += 1
                End If
                丸め値 = 丸め整数 / 丸め桁
                寸法値 = 丸め値
                ' The value text sits at three quarters of 終X = −軸半径, and its tolerances sit a
                ' further 5 × (5 / 倍率) to the right.
                Dim 軸径文字(12) As Object
                軸径文字(0) = 3 * 終X / 4
                軸径文字(1) = 終Y + 文字間隔
                軸径文字(2) = 始Z
                軸径文字(3) = "φ " & 寸法値
                軸径文字(8) = 1
                図設計図.Instance.文字(軸径文字)
                ' With 軸半径 = 10 and 倍率 = 5, the value text sits at X = −7.5 and both tolerance
                ' texts at X = −2.5.
                Dim 軸径上文字(12) As Object
                軸径上文字(0) = 3 * 終X / 4 + 5 * (5 / 倍率)
                軸径上文字(1) = 終Y + 文字間隔 + 1 * (5 / 倍率)
                軸径上文字(2) = 終Z
                軸径上文字(3) = 上公差
                軸径上文字(8) = 1
                図設計図.Instance.文字(軸径上文字)
                ' This text has the same X as 軸径上文字 and sits 1 × (5 / 倍率) lower.
                Dim 軸径下文字(12) As Object
                軸径下文字(0) = 3 * 終X / 4 + 5 * (5 / 倍率)
                軸径下文字(1) = 終Y + 文字間隔
                軸径下文字(2) = 終Z
                軸径下文字(3) = 下公差
                軸径下文字(8) = 1
                図設計図.Instance.文字(軸径下文字)
                図設計図.Instance.RadioButton23.Checked = True
            End If
            ' RadioButton27 draws datum A with frame 1. The Do loop runs exactly 61 passes,
            ' with 線番号 from 1 to 61. Each pass recomputes every symbol point from values fixed
            ' before the loop, so all passes see the same geometry. Each pass picks one
            ' segment by 線番号, and the Select Case on 線番号 below decides whether it is drawn. Blocks
            ' RadioButton28 and RadioButton30 below repeat the same calculations with different Case lists, so a
            ' geometry change must be made in all three.
            If HomeDetailSettingsForm.Instance.RadioButton27.Checked Then
                線番号 = 1
                ' Worked points in this loop assume 外半径 = 30, 歯幅 = 20, 軸半径 = 10, f = 1 and
                ' RadioButton90 off. They are written as (X, Z), since Y is 0 on every symbol
                ' segment. The test comes after the body, so pass 1 always runs.
                Do
                    原点X = 0
                    原点Y = 0
                    軸端半径 = 軸半径
                    端面位置 = -歯幅 / 2
                    軸端X = 軸端半径
                    軸端Z = 端面位置
                    外端半径 = 外半径
                    外端X = 外端半径
                    外端Z = 軸端Z
                    ' f = (表示寸法 / 50) / (倍率 / 3.5) applies to every symbol size below. Datum A
                    ' sits 5f outside the face Z = −歯幅/2, at the bore radius or on the axis.
                    A位置距離 = -5 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Datum A's X is the bore radius, 10 in the example.
                    A位置X = 軸端X
                    ' With RadioButton90 datum A moves to X = 0, and segment 1 from the bore
                    ' edge is skipped by the RadioButton90 test before the Select Case.
                    If HomeDetailSettingsForm.Instance.RadioButton90.Checked Then
                        ' On the axis, A sits at (0, −15), so triangle A, frame A and the A text
                        ' all move 10 toward −X.
                        A位置X = 0
                    End If
                    ' A位置Z = −10 − 5 = −15, so A is at (10, −15).
                    A位置Z = 軸端Z + A位置距離
                    ' B sits 6f beyond the outer radius on the same face. Frame 1 hangs 10f
                    ' below the outer corner. Frames 2 and 3 start 3f beyond the outer radius;
                    ' frame 2 is on this face and frame 3 on the opposite face, 歯幅 further
                    ' along Z.
                    B位置距離 = 6 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' B位置X = 30 + 6 = 36.
                    B位置X = 外端X + B位置距離
                    ' B stays on the face, at (36, −10).
                    B位置Z = 外端Z
                    枠1位置距離 = 10 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1位置X = 外端X
                    枠1位置Z = 外端Z - 枠1位置距離
                    枠2位置距離 = 3 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2位置X = 外端X + 枠2位置距離
                    枠2位置Z = 外端Z
                    枠3位置距離 = 3 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3位置幅 = 歯幅
                    枠3位置X = 外端X + 枠3位置距離
                    枠3位置Z = 外端Z + 枠3位置幅
                    ' Leader extensions are 2f long. A's runs toward −Z, frame 1's toward −Z,
                    ' frame 3's toward +X and B's toward +X.
                    A引出長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' The A extension keeps A's X, so it runs straight along −Z.
                    A引出X = A位置X
                    ' A引出 = (10, −17), 2 beyond A.
                    A引出Z = A位置Z - A引出長さ
                    枠1延長長さ = -2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1延長X = 枠1位置X
                    枠1延長Z = 枠1位置Z + 枠1延長長さ
                    枠3延長長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3延長X = 枠3位置X + 枠3延長長さ
                    枠3延長Z = 枠3位置Z
                    ' B's extension has the same 2f length as A's but runs along +X.
                    B引出長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' B引出X = 36 + 2 = 38.
                    B引出X = B位置X + B引出長さ
                    ' B引出 stays on the face, at (38, −10).
                    B引出Z = B位置Z
                    ' Triangle A has its base on X = A位置X from −0.7f to +0.7f in Z and its tip
                    ' 0.7f toward +X. Frame A starts 2f past the tip and is a 2f by 2f box
                    ' centred on the tip line.
                    A三角寸法1 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' The tip of triangle A is at (10.7, −15).
                    A三角右X = A位置X + A三角寸法1
                    A三角右Z = A位置Z
                    A三角寸法2 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    A三角上X = A位置X
                    ' The upper base corner is at (10, −14.3).
                    A三角上Z = A位置Z + A三角寸法2
                    A三角寸法3 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    A三角下X = A位置X
                    ' The lower base corner is at (10, −15.7).
                    A三角下Z = A位置Z - A三角寸法3
                    A接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A joins at (12.7, −15), 2 past the tip.
                    A枠接続X = A三角右X + A接続寸法
                    A枠接続Z = A三角右Z
                    A枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    A枠左上X = A枠接続X
                    ' Frame A's upper-left corner is at (12.7, −14).
                    A枠左上Z = A枠接続Z + A枠寸法1
                    A枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    A枠左下X = A枠接続X
                    ' Frame A's lower-left corner is at (12.7, −16).
                    A枠左下Z = A枠接続Z - A枠寸法2
                    A枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A's upper-right corner is at (14.7, −14).
                    A枠右上X = A枠左上X + A枠寸法3
                    A枠右上Z = A枠左上Z
                    A枠寸法4 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A's lower-right corner is at (14.7, −16).
                    A枠右下X = A枠左下X + A枠寸法4
                    A枠右下Z = A枠左下Z
                    ' Triangle B points toward −Z, with its base ±0.7f in X and its tip 0.7f
                    ' below. Frame B hangs 2f below the tip and is 2f wide and 2f high.
                    B三角寸法1 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    B三角下X = B位置X
                    ' The tip of triangle B is at (36, −10.7).
                    B三角下Z = B位置Z - B三角寸法1
                    B三角寸法2 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle B's left base corner is at (35.3, −10).
                    B三角左X = B位置X - B三角寸法2
                    B三角左Z = B位置Z
                    B三角寸法3 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle B's right base corner is at (36.7, −10).
                    B三角右X = B位置X + B三角寸法3
                    B三角右Z = B位置Z
                    B接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠接続X = B三角下X
                    ' Frame B joins at (36, −12.7), 2 below the tip.
                    B枠接続Z = B三角下Z - B接続寸法
                    B枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame B's upper-left corner is at (35, −12.7).
                    B枠左上X = B枠接続X - B枠寸法1
                    B枠左上Z = B枠接続Z
                    B枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame B's upper-right corner is at (37, −12.7).
                    B枠右上X = B枠接続X + B枠寸法2
                    B枠右上Z = B枠接続Z
                    B枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠左下X = B枠左上X
                    ' Frame B's lower-left corner is at (35, −14.7).
                    B枠左下Z = B枠左上Z - B枠寸法3
                    B枠寸法4 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠右下X = B枠右上X
                    ' Frame B's lower-right corner is at (37, −14.7).
                    B枠右下Z = B枠右上Z - B枠寸法4
                    枠1接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1接続X = 枠1位置X + 枠1接続寸法
                    枠1接続Z = 枠1位置Z
                    枠1枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1左下X = 枠1接続X
                    枠1左下Z = 枠1接続Z - 枠1枠寸法1
                    枠1枠寸法2 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1右下X = 枠1左下X + 枠1枠寸法2
                    枠1右下Z = 枠1左下Z
                    枠1枠寸法3 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1左上X = 枠1接続X
                    枠1左上Z = 枠1接続Z + 枠1枠寸法3
                    枠1枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1右上X = 枠1左上X + 枠1枠寸法4
                    枠1右上Z = 枠1左上Z
                    枠1区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切1上X = 枠1左上X + 枠1区切寸法1
                    枠1区切1上Z = 枠1左上Z
                    枠1区切寸法2 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切1下X = 枠1左下X + 枠1区切寸法2
                    枠1区切1下Z = 枠1左下Z
                    枠1区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切2上X = 枠1左上X + 枠1区切寸法3
                    枠1区切2上Z = 枠1左上Z
                    枠1区切寸法4 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切2下X = 枠1左下X + 枠1区切寸法4
                    枠1区切2下Z = 枠1左下Z
                    枠1矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1矢1X = 枠1位置X + 枠1矢寸法
                    枠1矢1Z = 枠1位置Z + 枠1矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠1矢2X = 枠1位置X + 枠1矢寸法
                    枠1矢2Z = 枠1位置Z - 枠1矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2接続X = 枠2位置X
                    枠2接続Z = 枠2位置Z + 枠2接続寸法
                    枠2枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2左下X = 枠2接続X - 枠2枠寸法1
                    枠2左下Z = 枠2接続Z
                    枠2枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切1下X = 枠2接続X + 枠2枠寸法2
                    枠2区切1下Z = 枠2接続Z
                    枠2枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2左上X = 枠2左下X
                    枠2左上Z = 枠2接続Z + 枠2枠寸法3
                    枠2枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2右下X = 枠2左下X + 枠2枠寸法4
                    枠2右下Z = 枠2左下Z
                    枠2枠寸法5 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2右上X = 枠2左上X + 枠2枠寸法5
                    枠2右上Z = 枠2左上Z
                    枠2区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切1上X = 枠2左上X + 枠2区切寸法1
                    枠2区切1上Z = 枠2左上Z
                    枠2区切寸法2 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切2上X = 枠2左上X + 枠2区切寸法2
                    枠2区切2上Z = 枠2左上Z
                    枠2区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切2下X = 枠2左下X + 枠2区切寸法3
                    枠2区切2下Z = 枠2左下Z
                    枠2矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2矢1X = 枠2位置X - 枠2矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2矢1Z = 枠2位置Z + 枠2矢寸法
                    枠2矢2X = 枠2位置X + 枠2矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2矢2Z = 枠2位置Z + 枠2矢寸法
                    枠3接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3接続X = 枠3位置X
                    枠3接続Z = 枠3位置Z + 枠3接続寸法
                    枠3枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3左下X = 枠3接続X - 枠3枠寸法1
                    枠3左下Z = 枠3接続Z
                    枠3枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切1下X = 枠3接続X + 枠3枠寸法2
                    枠3区切1下Z = 枠3接続Z
                    枠3枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3左上X = 枠3左下X
                    枠3左上Z = 枠3接続Z + 枠3枠寸法3
                    枠3枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3右下X = 枠3左下X + 枠3枠寸法4
                    枠3右下Z = 枠3左下Z
                    枠3枠寸法5 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3右上X = 枠3左上X + 枠3枠寸法5
                    枠3右上Z = 枠3左上Z
                    枠3区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切1上X = 枠3左上X + 枠3区切寸法1
                    枠3区切1上Z = 枠3左上Z
                    枠3区切寸法2 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切2上X = 枠3左上X + 枠3区切寸法2
                    枠3区切2上Z = 枠3左上Z
                    枠3区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切2下X = 枠3左下X + 枠3区切寸法3
                    枠3区切2下Z = 枠3左下Z
                    枠3矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3矢1X = 枠3位置X - 枠3矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠3矢1Z = 枠3位置Z + 枠3矢寸法
                    枠3矢2X = 枠3位置X + 枠3矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠3矢2Z = 枠3位置Z + 枠3矢寸法
                    ' This is the segment table shared by all three tolerance blocks. 1–2 are
                    ' the leader to datum A, 3–4 the leader to frame 1, 5 the leader to frame
                    ' 2, 6–7 the leader to B and 8–9 the leader to frame 3. 10–13 are triangle
                    ' A, 14–19 frame A, 20–23 triangle B and 24–29 frame B. 30–37 are frame 1
                    ' with its separators and 56–57 its arrowhead. 38–46 are frame 2 and 58–59
                    ' its arrowhead; 47–55 are frame 3 and 60–61 its arrowhead. Frames 1–3 are
                    ' 9f long and 2f high. Separators sit 2f and 7f from the start, giving
                    ' cells of 2f, 5f and 2f. Each arrowhead barb is 1f long and offset
                    ' sideways by 1f × tan 15° ≈ 0.268f.
                    If 線番号 = 1 Then
                        始点X = 軸端X
                        始点Y = 0
                        始点Z = 軸端Z
                        終点X = A位置X
                        終点Y = 0
                        終点Z = A位置Z
                    End If
                    ' Segment 2 runs from A at (10, −15) to (10, −17) and is drawn in this block.
                    ' The Ifs are out of numeric order, but each tests a different 線番号, so each
                    ' pass sets exactly one segment.
                    If 線番号 = 2 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A引出X
                        終点Y = 0
                        終点Z = A引出Z
                    End If
                    ' Segment 3 runs from the outer corner (30, −10) to frame 1's anchor (30, −20)
                    ' and is drawn here.
                    If 線番号 = 3 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = 枠1位置X
                        終点Y = 0
                        終点Z = 枠1位置Z
                    End If
                    ' Segment 4 runs from (30, −20) to (30, −22) and is drawn here.
                    If 線番号 = 4 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1延長X
                        終点Y = 0
                        終点Z = 枠1延長Z
                    End If
                    ' Segment 5 runs from (30, −10) to frame 2's anchor (33, −10) and is skipped
                    ' in this block.
                    If 線番号 = 5 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = 枠2位置X
                        終点Y = 0
                        終点Z = 枠2位置Z
                    End If
                    ' Segment 6 runs from (30, −10) to B at (36, −10) and is skipped here.
                    If 線番号 = 6 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = B位置X
                        終点Y = 0
                        終点Z = B位置Z
                    End If
                    ' Segment 7 runs from (36, −10) to (38, −10) and is skipped here.
                    If 線番号 = 7 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B引出X
                        終点Y = 0
                        終点Z = B引出Z
                    End If
                    ' Segment 8 starts at the outer radius but at frame 3's Z, running from (30,
                    ' 10) to (33, 10) on the opposite face. It is skipped here.
                    If 線番号 = 8 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3位置X
                        終点Y = 0
                        終点Z = 枠3位置Z
                    End If
                    ' Segment 9 runs from (33, 10) to (35, 10) and is skipped here.
                    If 線番号 = 9 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3延長X
                        終点Y = 0
                        終点Z = 枠3延長Z
                    End If
                    ' Segment 10 runs from (10, −15) to (10, −14.3), the upper half of triangle
                    ' A's base.
                    If 線番号 = 10 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A三角上X
                        終点Y = 0
                        終点Z = A三角上Z
                    End If
                    ' Segment 11 runs from (10, −14.3) to the tip (10.7, −15).
                    If 線番号 = 11 Then
                        始点X = A三角上X
                        始点Y = 0
                        始点Z = A三角上Z
                        終点X = A三角右X
                        終点Y = 0
                        終点Z = A三角右Z
                    End If
                    ' Segment 12 runs from (10, −15) to (10, −15.7), the lower half of the base.
                    If 線番号 = 12 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A三角下X
                        終点Y = 0
                        終点Z = A三角下Z
                    End If
                    ' Segment 13 runs from (10, −15.7) to the tip (10.7, −15).
                    If 線番号 = 13 Then
                        始点X = A三角下X
                        始点Y = 0
                        始点Z = A三角下Z
                        終点X = A三角右X
                        終点Y = 0
                        終点Z = A三角右Z
                    End If
                    ' Segment 14 runs from the tip (10.7, −15) to frame A's join point (12.7,
                    ' −15).
                    If 線番号 = 14 Then
                        始点X = A三角右X
                        始点Y = 0
                        始点Z = A三角右Z
                        終点X = A枠接続X
                        終点Y = 0
                        終点Z = A枠接続Z
                    End If
                    ' Segment 15 runs from (12.7, −15) to (12.7, −14), the upper half of frame A's
                    ' left side.
                    If 線番号 = 15 Then
                        始点X = A枠接続X
                        始点Y = 0
                        始点Z = A枠接続Z
                        終点X = A枠左上X
                        終点Y = 0
                        終点Z = A枠左上Z
                    End If
                    ' Segment 16 is frame A's top, from (12.7, −14) to (14.7, −14).
                    If 線番号 = 16 Then
                        始点X = A枠左上X
                        始点Y = 0
                        始点Z = A枠左上Z
                        終点X = A枠右上X
                        終点Y = 0
                        終点Z = A枠右上Z
                    End If
                    ' Segment 17 runs from (12.7, −15) to (12.7, −16), the lower half of the left
                    ' side.
                    If 線番号 = 17 Then
                        始点X = A枠接続X
                        始点Y = 0
                        始点Z = A枠接続Z
                        終点X = A枠左下X
                        終点Y = 0
                        終点Z = A枠左下Z
                    End If
                    ' Segment 18 is frame A's bottom, from (12.7, −16) to (14.7, −16).
                    If 線番号 = 18 Then
                        始点X = A枠左下X
                        始点Y = 0
                        始点Z = A枠左下Z
                        終点X = A枠右下X
                        終点Y = 0
                        終点Z = A枠右下Z
                    End If
                    ' Segment 19 is frame A's right side, from (14.7, −14) to (14.7, −16).
                    If 線番号 = 19 Then
                        始点X = A枠右上X
                        始点Y = 0
                        始点Z = A枠右上Z
                        終点X = A枠右下X
                        終点Y = 0
                        終点Z = A枠右下Z
                    End If
                    ' Segment 20 runs from B (36, −10) to (35.3, −10) and is skipped in this
                    ' block.
                    If 線番号 = 20 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B三角左X
                        終点Y = 0
                        終点Z = B三角左Z
                    End If
                    ' Segment 21 runs from (35.3, −10) to triangle B's tip (36, −10.7).
                    If 線番号 = 21 Then
                        始点X = B三角左X
                        始点Y = 0
                        始点Z = B三角左Z
                        終点X = B三角下X
                        終点Y = 0
                        終点Z = B三角下Z
                    End If
                    ' Segment 22 runs from (36, −10) to (36.7, −10).
                    If 線番号 = 22 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B三角右X
                        終点Y = 0
                        終点Z = B三角右Z
                    End If
                    ' Segment 23 runs from (36.7, −10) to the tip (36, −10.7).
                    If 線番号 = 23 Then
                        始点X = B三角右X
                        始点Y = 0
                        始点Z = B三角右Z
                        終点X = B三角下X
                        終点Y = 0
                        終点Z = B三角下Z
                    End If
                    ' Segment 24 runs from the tip down to frame B's join point, from (36, −10.7)
                    ' to (36, −12.7).
                    If 線番号 = 24 Then
                        始点X = B三角下X
                        始点Y = 0
                        始点Z = B三角下Z
                        終点X = B枠接続X
                        終点Y = 0
                        終点Z = B枠接続Z
                    End If
                    ' Segment 25 runs from (36, −12.7) to (35, −12.7), the left half of frame B's
                    ' top.
                    If 線番号 = 25 Then
                        始点X = B枠接続X
                        始点Y = 0
                        始点Z = B枠接続Z
                        終点X = B枠左上X
                        終点Y = 0
                        終点Z = B枠左上Z
                    End If
                    ' Segment 26 is frame B's left side, from (35, −12.7) to (35, −14.7).
                    If 線番号 = 26 Then
                        始点X = B枠左上X
                        始点Y = 0
                        始点Z = B枠左上Z
                        終点X = B枠左下X
                        終点Y = 0
                        終点Z = B枠左下Z
                    End If
                    ' Segment 27 runs from (36, −12.7) to (37, −12.7), the right half of the top.
                    If 線番号 = 27 Then
                        始点X = B枠接続X
                        始点Y = 0
                        始点Z = B枠接続Z
                        終点X = B枠右上X
                        終点Y = 0
                        終点Z = B枠右上Z
                    End If
                    ' Segment 28 is frame B's right side, from (37, −12.7) to (37, −14.7).
                    If 線番号 = 28 Then
                        始点X = B枠右上X
                        始点Y = 0
                        始点Z = B枠右上Z
                        終点X = B枠右下X
                        終点Y = 0
                        終点Z = B枠右下Z
                    End If
                    ' Segment 29 is frame B's bottom, from (35, −14.7) to (37, −14.7).
                    If 線番号 = 29 Then
                        始点X = B枠左下X
                        始点Y = 0
                        始点Z = B枠左下Z
                        終点X = B枠右下X
                        終点Y = 0
                        終点Z = B枠右下Z
                    End If
                    ' Segment 30 runs from frame 1's anchor (30, −20) to its join point (32, −20)
                    ' and is drawn here.
                    If 線番号 = 30 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1接続X
                        終点Y = 0
                        終点Z = 枠1接続Z
                    End If
                    ' Segment 31 runs from (32, −20) to (32, −19), the upper half of frame 1's
                    ' left side.
                    If 線番号 = 31 Then
                        始点X = 枠1接続X
                        始点Y = 0
                        始点Z = 枠1接続Z
                        終点X = 枠1左上X
                        終点Y = 0
                        終点Z = 枠1左上Z
                    End If
                    ' Segment 32 runs from (32, −20) to (32, −21), the lower half.
                    If 線番号 = 32 Then
                        始点X = 枠1接続X
                        始点Y = 0
                        始点Z = 枠1接続Z
                        終点X = 枠1左下X
                        終点Y = 0
                        終点Z = 枠1左下Z
                    End If
                    ' Segment 33 is frame 1's top, from (32, −19) to (41, −19).
                    If 線番号 = 33 Then
                        始点X = 枠1左上X
                        始点Y = 0
                        始点Z = 枠1左上Z
                        終点X = 枠1右上X
                        終点Y = 0
                        終点Z = 枠1右上Z
                    End If
                    ' Segment 34 is frame 1's bottom, from (32, −21) to (41, −21).
                    If 線番号 = 34 Then
                        始点X = 枠1左下X
                        始点Y = 0
                        始点Z = 枠1左下Z
                        終点X = 枠1右下X
                        終点Y = 0
                        終点Z = 枠1右下Z
                    End If
                    ' Segment 35 is frame 1's right side, from (41, −19) to (41, −21).
                    If 線番号 = 35 Then
                        始点X = 枠1右上X
                        始点Y = 0
                        始点Z = 枠1右上Z
                        終点X = 枠1右下X
                        終点Y = 0
                        終点Z = 枠1右下Z
                    End If
                    ' Segment 36 is the first separator, at X = 34 from Z = −19 to −21.
                    If 線番号 = 36 Then
                        始点X = 枠1区切1上X
                        始点Y = 0
                        始点Z = 枠1区切1上Z
                        終点X = 枠1区切1下X
                        終点Y = 0
                        終点Z = 枠1区切1下Z
                    End If
                    ' Segment 37 is the second separator, at X = 39, which leaves a last cell from
                    ' 39 to 41.
                    If 線番号 = 37 Then
                        始点X = 枠1区切2上X
                        始点Y = 0
                        始点Z = 枠1区切2上Z
                        終点X = 枠1区切2下X
                        終点Y = 0
                        終点Z = 枠1区切2下Z
                    End If
                    ' Segment 56 runs from the anchor (30, −20) to (31, −19.732), one barb of the
                    ' arrowhead at the end of leader 3.
                    If 線番号 = 56 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1矢1X
                        終点Y = 0
                        終点Z = 枠1矢1Z
                    End If
                    ' Segment 57 is the other barb, from (30, −20) to (31, −20.268).
                    If 線番号 = 57 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1矢2X
                        終点Y = 0
                        終点Z = 枠1矢2Z
                    End If
                    ' Segment 38 runs from frame 2's anchor (33, −10) up to (33, −8) and is
                    ' skipped in this block.
                    If 線番号 = 38 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2接続X
                        終点Y = 0
                        終点Z = 枠2接続Z
                    End If
                    ' Segment 39 runs from (33, −8) to (34, −8), part of frame 2's bottom edge.
                    If 線番号 = 39 Then
                        始点X = 枠2接続X
                        始点Y = 0
                        始点Z = 枠2接続Z
                        終点X = 枠2区切1下X
                        終点Y = 0
                        終点Z = 枠2区切1下Z
                    End If
                    ' Segment 40 runs from (33, −8) to (32, −8).
                    If 線番号 = 40 Then
                        始点X = 枠2接続X
                        始点Y = 0
                        始点Z = 枠2接続Z
                        終点X = 枠2左下X
                        終点Y = 0
                        終点Z = 枠2左下Z
                    End If
                    ' Segment 41 is the whole bottom edge, from (32, −8) to (41, −8), so it covers
                    ' segments 39 and 40.
                    If 線番号 = 41 Then
                        始点X = 枠2左下X
                        始点Y = 0
                        始点Z = 枠2左下Z
                        終点X = 枠2右下X
                        終点Y = 0
                        終点Z = 枠2右下Z
                    End If
                    ' Segment 42 is frame 2's left side, from (32, −8) to (32, −6).
                    If 線番号 = 42 Then
                        始点X = 枠2左下X
                        始点Y = 0
                        始点Z = 枠2左下Z
                        終点X = 枠2左上X
                        終点Y = 0
                        終点Z = 枠2左上Z
                    End If
                    ' Segment 43 is frame 2's top, from (32, −6) to (41, −6).
                    If 線番号 = 43 Then
                        始点X = 枠2左上X
                        始点Y = 0
                        始点Z = 枠2左上Z
                        終点X = 枠2右上X
                        終点Y = 0
                        終点Z = 枠2右上Z
                    End If
                    ' Segment 44 is frame 2's right side, from (41, −6) to (41, −8).
                    If 線番号 = 44 Then
                        始点X = 枠2右上X
                        始点Y = 0
                        始点Z = 枠2右上Z
                        終点X = 枠2右下X
                        終点Y = 0
                        終点Z = 枠2右下Z
                    End If
                    ' Segment 45 is a separator at X = 34, from Z = −6 to −8.
                    If 線番号 = 45 Then
                        始点X = 枠2区切1上X
                        始点Y = 0
                        始点Z = 枠2区切1上Z
                        終点X = 枠2区切1下X
                        終点Y = 0
                        終点Z = 枠2区切1下Z
                    End If
                    ' Segment 46 is a separator at X = 39.
                    If 線番号 = 46 Then
                        始点X = 枠2区切2上X
                        始点Y = 0
                        始点Z = 枠2区切2上Z
                        終点X = 枠2区切2下X
                        終点Y = 0
                        終点Z = 枠2区切2下Z
                    End If
                    ' Segment 58 runs from frame 2's anchor (33, −10) to (32.732, −9).
                    If 線番号 = 58 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2矢1X
                        終点Y = 0
                        終点Z = 枠2矢1Z
                    End If
                    ' Segment 59 runs from (33, −10) to (33.268, −9).
                    If 線番号 = 59 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2矢2X
                        終点Y = 0
                        終点Z = 枠2矢2Z
                    End If
                    ' Segment 47 runs from frame 3's anchor (33, 10) to (33, 12) and is skipped
                    ' here.
                    If 線番号 = 47 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3接続X
                        終点Y = 0
                        終点Z = 枠3接続Z
                    End If
                    ' Segment 48 runs from (33, 12) to (34, 12).
                    If 線番号 = 48 Then
                        始点X = 枠3接続X
                        始点Y = 0
                        始点Z = 枠3接続Z
                        終点X = 枠3区切1下X
                        終点Y = 0
                        終点Z = 枠3区切1下Z
                    End If
                    ' Segment 49 runs from (33, 12) to (32, 12).
                    If 線番号 = 49 Then
                        始点X = 枠3接続X
                        始点Y = 0
                        始点Z = 枠3接続Z
                        終点X = 枠3左下X
                        終点Y = 0
                        終点Z = 枠3左下Z
                    End If
                    ' Segment 50 is frame 3's left side, from (32, 12) to (32, 14).
                    If 線番号 = 50 Then
                        始点X = 枠3左下X
                        始点Y = 0
                        始点Z = 枠3左下Z
                        終点X = 枠3左上X
                        終点Y = 0
                        終点Z = 枠3左上Z
                    End If
                    ' Segment 51 is frame 3's top, from (32, 14) to (41, 14).
                    If 線番号 = 51 Then
                        始点X = 枠3左上X
                        始点Y = 0
                        始点Z = 枠3左上Z
                        終点X = 枠3右上X
                        終点Y = 0
                        終点Z = 枠3右上Z
                    End If
                    ' Segment 52 is frame 3's bottom, from (32, 12) to (41, 12).
                    If 線番号 = 52 Then
                        始点X = 枠3左下X
                        始点Y = 0
                        始点Z = 枠3左下Z
                        終点X = 枠3右下X
                        終点Y = 0
                        終点Z = 枠3右下Z
                    End If
                    ' Segment 53 is frame 3's right side, from (41, 14) to (41, 12).
                    If 線番号 = 53 Then
                        始点X = 枠3右上X
                        始点Y = 0
                        始点Z = 枠3右上Z
                        終点X = 枠3右下X
                        終点Y = 0
                        終点Z = 枠3右下Z
                    End If
                    ' Segment 54 is a separator at X = 34, from Z = 14 to 12.
                    If 線番号 = 54 Then
                        始点X = 枠3区切1上X
                        始点Y = 0
                        始点Z = 枠3区切1上Z
                        終点X = 枠3区切1下X
                        終点Y = 0
                        終点Z = 枠3区切1下Z
                    End If
                    ' Segment 55 is a separator at X = 39.
                    If 線番号 = 55 Then
                        始点X = 枠3区切2上X
                        始点Y = 0
                        始点Z = 枠3区切2上Z
                        終点X = 枠3区切2下X
                        終点Y = 0
                        終点Z = 枠3区切2下Z
                    End If
                    ' Segment 60 runs from (33, 10) to (32.732, 11).
                    If 線番号 = 60 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3矢1X
                        終点Y = 0
                        終点Z = 枠3矢1Z
                    End If
                    ' Segment 61 runs from (33, 10) to (33.268, 11).
                    If 線番号 = 61 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3矢2X
                        終点Y = 0
                        終点Z = 枠3矢2Z
                    End If
                    ' RadioButton90 drops segment 1, the leader from the bore edge to A,
                    ' because A then sits on the axis.
                    If HomeDetailSettingsForm.Instance.RadioButton90.Checked And 線番号 = 1 Then
                    Else
                        ' Case values listed here are the segments this block does not draw.
                        ' This block draws 1–4, 10–19, 30–37, 56 and 57: datum A, frame 1 and
                        ' the frame 1 leader. Every segment drawn here carries index 19 = 0.
                        Select Case 線番号
                            ' This Case has an empty body, so any 線番号 listed here falls through
                            ' with nothing drawn. Changing what this block shows means editing
                            ' this list, not the segment table.
                            Case 5, 6, 7, 8, 9, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 58, 59, 60, 61
                            ' On every pass, drawn or not, RadioButton23 is checked again after
                            ' the Select.
                            Case Else
                                図設計図.Instance.RadioButton25.Checked = True
                                ' Index 8 is 1 and index 19 is 0 here, the same as on the fill
                                ' lines and the arrow-symbol lines.
                                Dim 記号線1(30) As Double
                                記号線1(0) = 始点X
                                記号線1(1) = 始点Y
                                記号線1(2) = 始点Z
                                記号線1(3) = 終点X
                                記号線1(4) = 終点Y
                                記号線1(5) = 終点Z
                                記号線1(7) = 0
                                記号線1(8) = 1
                                記号線1(19) = 0
                                図設計図.Instance.線画(記号線1)
                        End Select
                    End If
                    図設計図.Instance.RadioButton23.Checked = True
                    線番号 += 1
                Loop While 線番号 <= 61
                塗分割1 = 20
                ' This fills triangle A with 20 lines from points stepping down its base to
                ' the tip. The step is 1.4f / 20 = 0.07f, and pass 20 ends at the lower
                ' corner. The upper corner line is outline segment 11.
                For 塗番号1 = 1 To 塗分割1
                    線種 = 1
                    始点X = A三角上X
                    始点Y = 0
                    始点Z = A三角上Z - 塗番号1 * (A三角上Z - A三角下Z) / 塗分割1
                    終点X = A三角右X
                    終点Y = 0
                    終点Z = A三角右Z
                    図設計図.Instance.RadioButton25.Checked = True
                    ' With f = 1 the step is 0.07. Pass 1 runs from (10, −14.37) to the tip (10.7,
                    ' −15), and pass 10 runs from A itself at (10, −15) along the triangle's
                    ' centre line.
                    Dim 三角塗線1(30) As Double
                    三角塗線1(0) = 始点X
                    三角塗線1(1) = 始点Y
                    三角塗線1(2) = 始点Z
                    三角塗線1(3) = 終点X
                    三角塗線1(4) = 終点Y
                    三角塗線1(5) = 終点Z
                    三角塗線1(7) = 0
                    三角塗線1(8) = 1
                    三角塗線1(19) = 0
                    図設計図.Instance.線画(三角塗線1)
                Next
                文字数1 = 50
                ' 文字 is called on all 50 passes, but only passes 1, 3, 4 and 5 set a new
                ' position and text. Every other pass repeats the last one set, so pass 2
                ' repeats frame A's "A" and passes 6 to 50 repeat pass 5. Pass 1 writes "A"
                ' into frame A. Pass 3 writes "↗" into the first cell of frame 1, pass 4
                ' writes TextBox72's text into the middle cell, and pass 5 writes "A" into the
                ' last cell.
                For 文字番号1 = 1 To 文字数1
                    文字補正 = CSng(0.3 / (倍率 / 3.5) * (表示寸法 / 50))
                    図設計図.Instance.RadioButton25.Checked = True
                    ' Pass 1 puts "A" at (13, −14), 0.3 right of frame A's upper-left corner when
                    ' f = 1.
                    If 文字番号1 = 1 Then
                        始X = CSng(A枠左上X)
                        始Y = 0
                        始Z = CSng(A枠左上Z)
                        記号文字 = "A"
                    End If
                    ' Pass 3 puts "↗" at (32.3, −19), inside frame 1's first cell, which runs from
                    ' X = 32 to 34.
                    If 文字番号1 = 3 Then
                        始X = CSng(枠1左上X)
                        始Y = 0
                        始Z = CSng(枠1左上Z)
                        記号文字 = "↗"
                    End If
                    ' Pass 4 puts TextBox72's text at (34.3, −19), at the start of the middle
                    ' cell, which runs from 34 to 39.
                    If 文字番号1 = 4 Then
                        始X = CSng(枠1区切1上X)
                        始Y = 0
                        始Z = CSng(枠1区切1上Z)
                        記号文字 = HomeDetailSettingsForm.Instance.TextBox72.Text
                    End If
                    ' Pass 5 puts "A" at (39.3, −19), inside the last cell.
                    If 文字番号1 = 5 Then
                        始X = CSng(枠1区切2上X)
                        始Y = 0
                        始Z = CSng(枠1区切2上Z)
                        記号文字 = "A"
                    End If
                    ' The text is placed 文字補正 = 0.3f right of the cell's upper-left corner.
                    Dim 文字配列1(12) As Object
                    文字配列1(0) = 始X + 文字補正
                    文字配列1(1) = 始Y
                    文字配列1(2) = 始Z
                    文字配列1(3) = 記号文字
                    文字配列1(8) = 0
                    図設計図.Instance.文字(文字配列1)
                    図設計図.Instance.RadioButton23.Checked = True
                Next
            End If
            ' RadioButton28 draws datum A with frame 2, using the same geometry as the RadioButton27 block.
            If HomeDetailSettingsForm.Instance.RadioButton28.Checked Then
                線番号 = 1
                ' Worked points in this loop keep 外半径 = 30, 歯幅 = 20 and 軸半径 = 10 but use f = 0.5,
                ' as with 倍率 = 7 and 表示寸法 = 50. Every symbol size is half that of the
                ' RadioButton27 example.
                Do
                    原点X = 0
                    原点Y = 0
                    軸端半径 = 軸半径
                    端面位置 = -歯幅 / 2
                    軸端X = 軸端半径
                    軸端Z = 端面位置
                    外端半径 = 外半径
                    外端X = 外端半径
                    外端Z = 軸端Z
                    ' These are the same positions as in the RadioButton27 block. With both
                    ' options checked, datum A is drawn twice at the same place.
                    A位置距離 = -5 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' A starts at X = 10.
                    A位置X = 軸端X
                    ' This is the same RadioButton90 test as in the RadioButton27 block; keep the
                    ' three copies alike.
                    If HomeDetailSettingsForm.Instance.RadioButton90.Checked Then
                        ' On the axis, A moves to (0, −12.5).
                        A位置X = 0
                    End If
                    ' A位置Z = −10 − 2.5 = −12.5.
                    A位置Z = 軸端Z + A位置距離
                    ' At f = 0.5 this distance is 3.
                    B位置距離 = 6 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' B位置X = 30 + 3 = 33.
                    B位置X = 外端X + B位置距離
                    ' B is at (33, −10).
                    B位置Z = 外端Z
                    枠1位置距離 = 10 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1位置X = 外端X
                    枠1位置Z = 外端Z - 枠1位置距離
                    枠2位置距離 = 3 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2位置X = 外端X + 枠2位置距離
                    枠2位置Z = 外端Z
                    枠3位置距離 = 3 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3位置幅 = 歯幅
                    枠3位置X = 外端X + 枠3位置距離
                    枠3位置Z = 外端Z + 枠3位置幅
                    ' At f = 0.5 the extension is 1 long.
                    A引出長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' The A extension keeps A's X.
                    A引出X = A位置X
                    ' A引出 = (10, −13.5).
                    A引出Z = A位置Z - A引出長さ
                    枠1延長長さ = -2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1延長X = 枠1位置X
                    枠1延長Z = 枠1位置Z + 枠1延長長さ
                    枠3延長長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3延長X = 枠3位置X + 枠3延長長さ
                    枠3延長Z = 枠3位置Z
                    ' B's extension is 1 long at this scale.
                    B引出長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' B引出X = 34.
                    B引出X = B位置X + B引出長さ
                    ' B引出 is at (34, −10).
                    B引出Z = B位置Z
                    ' The triangle half-size is 0.35 at f = 0.5.
                    A三角寸法1 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle A's tip is at (10.35, −12.5).
                    A三角右X = A位置X + A三角寸法1
                    A三角右Z = A位置Z
                    A三角寸法2 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    A三角上X = A位置X
                    ' The upper base corner is at (10, −12.15).
                    A三角上Z = A位置Z + A三角寸法2
                    A三角寸法3 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    A三角下X = A位置X
                    ' The lower base corner is at (10, −12.85).
                    A三角下Z = A位置Z - A三角寸法3
                    A接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A joins at (11.35, −12.5).
                    A枠接続X = A三角右X + A接続寸法
                    A枠接続Z = A三角右Z
                    A枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    A枠左上X = A枠接続X
                    ' Frame A's upper-left corner is at (11.35, −12).
                    A枠左上Z = A枠接続Z + A枠寸法1
                    A枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    A枠左下X = A枠接続X
                    ' Frame A's lower-left corner is at (11.35, −13).
                    A枠左下Z = A枠接続Z - A枠寸法2
                    A枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A's upper-right corner is at (12.35, −12).
                    A枠右上X = A枠左上X + A枠寸法3
                    A枠右上Z = A枠左上Z
                    A枠寸法4 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A's lower-right corner is at (12.35, −13).
                    A枠右下X = A枠左下X + A枠寸法4
                    A枠右下Z = A枠左下Z
                    B三角寸法1 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    B三角下X = B位置X
                    ' Triangle B's tip is at (33, −10.35).
                    B三角下Z = B位置Z - B三角寸法1
                    B三角寸法2 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle B's left base corner is at (32.65, −10).
                    B三角左X = B位置X - B三角寸法2
                    B三角左Z = B位置Z
                    B三角寸法3 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle B's right base corner is at (33.35, −10).
                    B三角右X = B位置X + B三角寸法3
                    B三角右Z = B位置Z
                    B接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠接続X = B三角下X
                    ' Frame B joins at (33, −11.35).
                    B枠接続Z = B三角下Z - B接続寸法
                    B枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame B's upper-left corner is at (32.5, −11.35).
                    B枠左上X = B枠接続X - B枠寸法1
                    B枠左上Z = B枠接続Z
                    B枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame B's upper-right corner is at (33.5, −11.35).
                    B枠右上X = B枠接続X + B枠寸法2
                    B枠右上Z = B枠接続Z
                    B枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠左下X = B枠左上X
                    ' Frame B's lower-left corner is at (32.5, −12.35).
                    B枠左下Z = B枠左上Z - B枠寸法3
                    B枠寸法4 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠右下X = B枠右上X
                    ' Frame B's lower-right corner is at (33.5, −12.35).
                    B枠右下Z = B枠右上Z - B枠寸法4
                    枠1接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1接続X = 枠1位置X + 枠1接続寸法
                    枠1接続Z = 枠1位置Z
                    枠1枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1左下X = 枠1接続X
                    枠1左下Z = 枠1接続Z - 枠1枠寸法1
                    枠1枠寸法2 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1右下X = 枠1左下X + 枠1枠寸法2
                    枠1右下Z = 枠1左下Z
                    枠1枠寸法3 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1左上X = 枠1接続X
                    枠1左上Z = 枠1接続Z + 枠1枠寸法3
                    枠1枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1右上X = 枠1左上X + 枠1枠寸法4
                    枠1右上Z = 枠1左上Z
                    枠1区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切1上X = 枠1左上X + 枠1区切寸法1
                    枠1区切1上Z = 枠1左上Z
                    枠1区切寸法2 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切1下X = 枠1左下X + 枠1区切寸法2
                    枠1区切1下Z = 枠1左下Z
                    枠1区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切2上X = 枠1左上X + 枠1区切寸法3
                    枠1区切2上Z = 枠1左上Z
                    枠1区切寸法4 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切2下X = 枠1左下X + 枠1区切寸法4
                    枠1区切2下Z = 枠1左下Z
                    枠1矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1矢1X = 枠1位置X + 枠1矢寸法
                    枠1矢1Z = 枠1位置Z + 枠1矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠1矢2X = 枠1位置X + 枠1矢寸法
                    枠1矢2Z = 枠1位置Z - 枠1矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2接続X = 枠2位置X
                    枠2接続Z = 枠2位置Z + 枠2接続寸法
                    枠2枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2左下X = 枠2接続X - 枠2枠寸法1
                    枠2左下Z = 枠2接続Z
                    枠2枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切1下X = 枠2接続X + 枠2枠寸法2
                    枠2区切1下Z = 枠2接続Z
                    枠2枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2左上X = 枠2左下X
                    枠2左上Z = 枠2接続Z + 枠2枠寸法3
                    枠2枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2右下X = 枠2左下X + 枠2枠寸法4
                    枠2右下Z = 枠2左下Z
                    枠2枠寸法5 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2右上X = 枠2左上X + 枠2枠寸法5
                    枠2右上Z = 枠2左上Z
                    枠2区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切1上X = 枠2左上X + 枠2区切寸法1
                    枠2区切1上Z = 枠2左上Z
                    枠2区切寸法2 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切2上X = 枠2左上X + 枠2区切寸法2
                    枠2区切2上Z = 枠2左上Z
                    枠2区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切2下X = 枠2左下X + 枠2区切寸法3
                    枠2区切2下Z = 枠2左下Z
                    枠2矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2矢1X = 枠2位置X - 枠2矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2矢1Z = 枠2位置Z + 枠2矢寸法
                    枠2矢2X = 枠2位置X + 枠2矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2矢2Z = 枠2位置Z + 枠2矢寸法
                    枠3接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3接続X = 枠3位置X
                    枠3接続Z = 枠3位置Z + 枠3接続寸法
                    枠3枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3左下X = 枠3接続X - 枠3枠寸法1
                    枠3左下Z = 枠3接続Z
                    枠3枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切1下X = 枠3接続X + 枠3枠寸法2
                    枠3区切1下Z = 枠3接続Z
                    枠3枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3左上X = 枠3左下X
                    枠3左上Z = 枠3接続Z + 枠3枠寸法3
                    枠3枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3右下X = 枠3左下X + 枠3枠寸法4
                    枠3右下Z = 枠3左下Z
                    枠3枠寸法5 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3右上X = 枠3左上X + 枠3枠寸法5
                    枠3右上Z = 枠3左上Z
                    枠3区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切1上X = 枠3左上X + 枠3区切寸法1
                    枠3区切1上Z = 枠3左上Z
                    枠3区切寸法2 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切2上X = 枠3左上X + 枠3区切寸法2
                    枠3区切2上Z = 枠3左上Z
                    枠3区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切2下X = 枠3左下X + 枠3区切寸法3
                    枠3区切2下Z = 枠3左下Z
                    枠3矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3矢1X = 枠3位置X - 枠3矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠3矢1Z = 枠3位置Z + 枠3矢寸法
                    枠3矢2X = 枠3位置X + 枠3矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠3矢2Z = 枠3位置Z + 枠3矢寸法
                    ' This is the same segment table as in the RadioButton27 block.
                    If 線番号 = 1 Then
                        始点X = 軸端X
                        始点Y = 0
                        始点Z = 軸端Z
                        終点X = A位置X
                        終点Y = 0
                        終点Z = A位置Z
                    End If
                    ' Segment 2 runs from (10, −12.5) to (10, −13.5) and is drawn in this block.
                    If 線番号 = 2 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A引出X
                        終点Y = 0
                        終点Z = A引出Z
                    End If
                    ' Segment 3 runs from (30, −10) to (30, −15) and is skipped here.
                    If 線番号 = 3 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = 枠1位置X
                        終点Y = 0
                        終点Z = 枠1位置Z
                    End If
                    ' Segment 4 runs from (30, −15) to (30, −16) and is skipped here.
                    If 線番号 = 4 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1延長X
                        終点Y = 0
                        終点Z = 枠1延長Z
                    End If
                    ' Segment 5 runs from the outer corner (30, −10) to frame 2's anchor (31.5,
                    ' −10) and is drawn here.
                    If 線番号 = 5 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = 枠2位置X
                        終点Y = 0
                        終点Z = 枠2位置Z
                    End If
                    ' Segment 6 runs from (30, −10) to B at (33, −10) and is drawn here, so it
                    ' lies over the whole of segment 5.
                    If 線番号 = 6 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = B位置X
                        終点Y = 0
                        終点Z = B位置Z
                    End If
                    ' Segment 7 runs from (33, −10) to (34, −10) and is skipped here.
                    If 線番号 = 7 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B引出X
                        終点Y = 0
                        終点Z = B引出Z
                    End If
                    ' Segment 8 runs from (30, 10) to (31.5, 10) and is skipped here.
                    If 線番号 = 8 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3位置X
                        終点Y = 0
                        終点Z = 枠3位置Z
                    End If
                    ' Segment 9 runs from (31.5, 10) to (32.5, 10) and is skipped here.
                    If 線番号 = 9 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3延長X
                        終点Y = 0
                        終点Z = 枠3延長Z
                    End If
                    ' Segment 10 runs from (10, −12.5) to (10, −12.15) and is drawn here.
                    If 線番号 = 10 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A三角上X
                        終点Y = 0
                        終点Z = A三角上Z
                    End If
                    ' Segment 11 runs from (10, −12.15) to (10.35, −12.5).
                    If 線番号 = 11 Then
                        始点X = A三角上X
                        始点Y = 0
                        始点Z = A三角上Z
                        終点X = A三角右X
                        終点Y = 0
                        終点Z = A三角右Z
                    End If
                    ' Segment 12 runs from (10, −12.5) to (10, −12.85).
                    If 線番号 = 12 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A三角下X
                        終点Y = 0
                        終点Z = A三角下Z
                    End If
                    ' Segment 13 runs from (10, −12.85) to (10.35, −12.5).
                    If 線番号 = 13 Then
                        始点X = A三角下X
                        始点Y = 0
                        始点Z = A三角下Z
                        終点X = A三角右X
                        終点Y = 0
                        終点Z = A三角右Z
                    End If
                    ' Segment 14 runs from (10.35, −12.5) to (11.35, −12.5).
                    If 線番号 = 14 Then
                        始点X = A三角右X
                        始点Y = 0
                        始点Z = A三角右Z
                        終点X = A枠接続X
                        終点Y = 0
                        終点Z = A枠接続Z
                    End If
                    ' Segment 15 runs from (11.35, −12.5) to (11.35, −12).
                    If 線番号 = 15 Then
                        始点X = A枠接続X
                        始点Y = 0
                        始点Z = A枠接続Z
                        終点X = A枠左上X
                        終点Y = 0
                        終点Z = A枠左上Z
                    End If
                    ' Segment 16 runs from (11.35, −12) to (12.35, −12).
                    If 線番号 = 16 Then
                        始点X = A枠左上X
                        始点Y = 0
                        始点Z = A枠左上Z
                        終点X = A枠右上X
                        終点Y = 0
                        終点Z = A枠右上Z
                    End If
                    ' Segment 17 runs from (11.35, −12.5) to (11.35, −13).
                    If 線番号 = 17 Then
                        始点X = A枠接続X
                        始点Y = 0
                        始点Z = A枠接続Z
                        終点X = A枠左下X
                        終点Y = 0
                        終点Z = A枠左下Z
                    End If
                    ' Segment 18 runs from (11.35, −13) to (12.35, −13).
                    If 線番号 = 18 Then
                        始点X = A枠左下X
                        始点Y = 0
                        始点Z = A枠左下Z
                        終点X = A枠右下X
                        終点Y = 0
                        終点Z = A枠右下Z
                    End If
                    ' Segment 19 runs from (12.35, −12) to (12.35, −13).
                    If 線番号 = 19 Then
                        始点X = A枠右上X
                        始点Y = 0
                        始点Z = A枠右上Z
                        終点X = A枠右下X
                        終点Y = 0
                        終点Z = A枠右下Z
                    End If
                    ' Segment 20 runs from (33, −10) to (32.65, −10) and is skipped in this block,
                    ' like the rest of triangle B and frame B.
                    If 線番号 = 20 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B三角左X
                        終点Y = 0
                        終点Z = B三角左Z
                    End If
                    ' Segment 21 runs from (32.65, −10) to (33, −10.35).
                    If 線番号 = 21 Then
                        始点X = B三角左X
                        始点Y = 0
                        始点Z = B三角左Z
                        終点X = B三角下X
                        終点Y = 0
                        終点Z = B三角下Z
                    End If
                    ' Segment 22 runs from (33, −10) to (33.35, −10).
                    If 線番号 = 22 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B三角右X
                        終点Y = 0
                        終点Z = B三角右Z
                    End If
                    ' Segment 23 runs from (33.35, −10) to (33, −10.35).
                    If 線番号 = 23 Then
                        始点X = B三角右X
                        始点Y = 0
                        始点Z = B三角右Z
                        終点X = B三角下X
                        終点Y = 0
                        終点Z = B三角下Z
                    End If
                    ' Segment 24 runs from (33, −10.35) to (33, −11.35).
                    If 線番号 = 24 Then
                        始点X = B三角下X
                        始点Y = 0
                        始点Z = B三角下Z
                        終点X = B枠接続X
                        終点Y = 0
                        終点Z = B枠接続Z
                    End If
                    ' Segment 25 runs from (33, −11.35) to (32.5, −11.35).
                    If 線番号 = 25 Then
                        始点X = B枠接続X
                        始点Y = 0
                        始点Z = B枠接続Z
                        終点X = B枠左上X
                        終点Y = 0
                        終点Z = B枠左上Z
                    End If
                    ' Segment 26 runs from (32.5, −11.35) to (32.5, −12.35).
                    If 線番号 = 26 Then
                        始点X = B枠左上X
                        始点Y = 0
                        始点Z = B枠左上Z
                        終点X = B枠左下X
                        終点Y = 0
                        終点Z = B枠左下Z
                    End If
                    ' Segment 27 runs from (33, −11.35) to (33.5, −11.35).
                    If 線番号 = 27 Then
                        始点X = B枠接続X
                        始点Y = 0
                        始点Z = B枠接続Z
                        終点X = B枠右上X
                        終点Y = 0
                        終点Z = B枠右上Z
                    End If
                    ' Segment 28 runs from (33.5, −11.35) to (33.5, −12.35).
                    If 線番号 = 28 Then
                        始点X = B枠右上X
                        始点Y = 0
                        始点Z = B枠右上Z
                        終点X = B枠右下X
                        終点Y = 0
                        終点Z = B枠右下Z
                    End If
                    ' Segment 29 runs from (32.5, −12.35) to (33.5, −12.35).
                    If 線番号 = 29 Then
                        始点X = B枠左下X
                        始点Y = 0
                        始点Z = B枠左下Z
                        終点X = B枠右下X
                        終点Y = 0
                        終点Z = B枠右下Z
                    End If
                    ' Segment 30 runs from (30, −15) to (31, −15) and is skipped here, with all of
                    ' frame 1.
                    If 線番号 = 30 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1接続X
                        終点Y = 0
                        終点Z = 枠1接続Z
                    End If
                    ' Segment 31 runs from (31, −15) to (31, −14.5).
                    If 線番号 = 31 Then
                        始点X = 枠1接続X
                        始点Y = 0
                        始点Z = 枠1接続Z
                        終点X = 枠1左上X
                        終点Y = 0
                        終点Z = 枠1左上Z
                    End If
                    ' Segment 32 runs from (31, −15) to (31, −15.5).
                    If 線番号 = 32 Then
                        始点X = 枠1接続X
                        始点Y = 0
                        始点Z = 枠1接続Z
                        終点X = 枠1左下X
                        終点Y = 0
                        終点Z = 枠1左下Z
                    End If
                    ' Segment 33 runs from (31, −14.5) to (35.5, −14.5).
                    If 線番号 = 33 Then
                        始点X = 枠1左上X
                        始点Y = 0
                        始点Z = 枠1左上Z
                        終点X = 枠1右上X
                        終点Y = 0
                        終点Z = 枠1右上Z
                    End If
                    ' Segment 34 runs from (31, −15.5) to (35.5, −15.5).
                    If 線番号 = 34 Then
                        始点X = 枠1左下X
                        始点Y = 0
                        始点Z = 枠1左下Z
                        終点X = 枠1右下X
                        終点Y = 0
                        終点Z = 枠1右下Z
                    End If
                    ' Segment 35 runs from (35.5, −14.5) to (35.5, −15.5).
                    If 線番号 = 35 Then
                        始点X = 枠1右上X
                        始点Y = 0
                        始点Z = 枠1右上Z
                        終点X = 枠1右下X
                        終点Y = 0
                        終点Z = 枠1右下Z
                    End If
                    ' Segment 36 is a separator at X = 32.
                    If 線番号 = 36 Then
                        始点X = 枠1区切1上X
                        始点Y = 0
                        始点Z = 枠1区切1上Z
                        終点X = 枠1区切1下X
                        終点Y = 0
                        終点Z = 枠1区切1下Z
                    End If
                    ' Segment 37 is a separator at X = 34.5.
                    If 線番号 = 37 Then
                        始点X = 枠1区切2上X
                        始点Y = 0
                        始点Z = 枠1区切2上Z
                        終点X = 枠1区切2下X
                        終点Y = 0
                        終点Z = 枠1区切2下Z
                    End If
                    ' Segment 56 runs from (30, −15) to (30.5, −14.866).
                    If 線番号 = 56 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1矢1X
                        終点Y = 0
                        終点Z = 枠1矢1Z
                    End If
                    ' Segment 57 runs from (30, −15) to (30.5, −15.134).
                    If 線番号 = 57 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1矢2X
                        終点Y = 0
                        終点Z = 枠1矢2Z
                    End If
                    ' Segment 38 runs from frame 2's anchor (31.5, −10) to (31.5, −9) and is drawn
                    ' here.
                    If 線番号 = 38 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2接続X
                        終点Y = 0
                        終点Z = 枠2接続Z
                    End If
                    ' Segment 39 runs from (31.5, −9) to (32, −9).
                    If 線番号 = 39 Then
                        始点X = 枠2接続X
                        始点Y = 0
                        始点Z = 枠2接続Z
                        終点X = 枠2区切1下X
                        終点Y = 0
                        終点Z = 枠2区切1下Z
                    End If
                    ' Segment 40 runs from (31.5, −9) to (31, −9).
                    If 線番号 = 40 Then
                        始点X = 枠2接続X
                        始点Y = 0
                        始点Z = 枠2接続Z
                        終点X = 枠2左下X
                        終点Y = 0
                        終点Z = 枠2左下Z
                    End If
                    ' Segment 41 is frame 2's bottom, from (31, −9) to (35.5, −9).
                    If 線番号 = 41 Then
                        始点X = 枠2左下X
                        始点Y = 0
                        始点Z = 枠2左下Z
                        終点X = 枠2右下X
                        終点Y = 0
                        終点Z = 枠2右下Z
                    End If
                    ' Segment 42 is frame 2's left side, from (31, −9) to (31, −8).
                    If 線番号 = 42 Then
                        始点X = 枠2左下X
                        始点Y = 0
                        始点Z = 枠2左下Z
                        終点X = 枠2左上X
                        終点Y = 0
                        終点Z = 枠2左上Z
                    End If
                    ' Segment 43 is frame 2's top, from (31, −8) to (35.5, −8).
                    If 線番号 = 43 Then
                        始点X = 枠2左上X
                        始点Y = 0
                        始点Z = 枠2左上Z
                        終点X = 枠2右上X
                        終点Y = 0
                        終点Z = 枠2右上Z
                    End If
                    ' Segment 44 is frame 2's right side, from (35.5, −8) to (35.5, −9).
                    If 線番号 = 44 Then
                        始点X = 枠2右上X
                        始点Y = 0
                        始点Z = 枠2右上Z
                        終点X = 枠2右下X
                        終点Y = 0
                        終点Z = 枠2右下Z
                    End If
                    ' Segment 45 is a separator at X = 32, from −8 to −9, which closes the first
                    ' cell where the arrow symbol sits.
                    If 線番号 = 45 Then
                        始点X = 枠2区切1上X
                        始点Y = 0
                        始点Z = 枠2区切1上Z
                        終点X = 枠2区切1下X
                        終点Y = 0
                        終点Z = 枠2区切1下Z
                    End If
                    ' Segment 46 is a separator at X = 34.5.
                    If 線番号 = 46 Then
                        始点X = 枠2区切2上X
                        始点Y = 0
                        始点Z = 枠2区切2上Z
                        終点X = 枠2区切2下X
                        終点Y = 0
                        終点Z = 枠2区切2下Z
                    End If
                    ' Segment 58 runs from (31.5, −10) to (31.366, −9.5), drawn here as frame 2's
                    ' arrowhead.
                    If 線番号 = 58 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2矢1X
                        終点Y = 0
                        終点Z = 枠2矢1Z
                    End If
                    ' Segment 59 runs from (31.5, −10) to (31.634, −9.5).
                    If 線番号 = 59 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2矢2X
                        終点Y = 0
                        終点Z = 枠2矢2Z
                    End If
                    ' Segment 47 runs from (31.5, 10) to (31.5, 11) and is skipped here, with all
                    ' of frame 3.
                    If 線番号 = 47 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3接続X
                        終点Y = 0
                        終点Z = 枠3接続Z
                    End If
                    ' Segment 48 runs from (31.5, 11) to (32, 11).
                    If 線番号 = 48 Then
                        始点X = 枠3接続X
                        始点Y = 0
                        始点Z = 枠3接続Z
                        終点X = 枠3区切1下X
                        終点Y = 0
                        終点Z = 枠3区切1下Z
                    End If
                    ' Segment 49 runs from (31.5, 11) to (31, 11).
                    If 線番号 = 49 Then
                        始点X = 枠3接続X
                        始点Y = 0
                        始点Z = 枠3接続Z
                        終点X = 枠3左下X
                        終点Y = 0
                        終点Z = 枠3左下Z
                    End If
                    ' Segment 50 runs from (31, 11) to (31, 12).
                    If 線番号 = 50 Then
                        始点X = 枠3左下X
                        始点Y = 0
                        始点Z = 枠3左下Z
                        終点X = 枠3左上X
                        終点Y = 0
                        終点Z = 枠3左上Z
                    End If
                    ' Segment 51 runs from (31, 12) to (35.5, 12).
                    If 線番号 = 51 Then
                        始点X = 枠3左上X
                        始点Y = 0
                        始点Z = 枠3左上Z
                        終点X = 枠3右上X
                        終点Y = 0
                        終点Z = 枠3右上Z
                    End If
                    ' Segment 52 runs from (31, 11) to (35.5, 11).
                    If 線番号 = 52 Then
                        始点X = 枠3左下X
                        始点Y = 0
                        始点Z = 枠3左下Z
                        終点X = 枠3右下X
                        終点Y = 0
                        終点Z = 枠3右下Z
                    End If
                    ' Segment 53 runs from (35.5, 12) to (35.5, 11).
                    If 線番号 = 53 Then
                        始点X = 枠3右上X
                        始点Y = 0
                        始点Z = 枠3右上Z
                        終点X = 枠3右下X
                        終点Y = 0
                        終点Z = 枠3右下Z
                    End If
                    ' Segment 54 is a separator at X = 32.
                    If 線番号 = 54 Then
                        始点X = 枠3区切1上X
                        始点Y = 0
                        始点Z = 枠3区切1上Z
                        終点X = 枠3区切1下X
                        終点Y = 0
                        終点Z = 枠3区切1下Z
                    End If
                    ' Segment 55 is a separator at X = 34.5.
                    If 線番号 = 55 Then
                        始点X = 枠3区切2上X
                        始点Y = 0
                        始点Z = 枠3区切2上Z
                        終点X = 枠3区切2下X
                        終点Y = 0
                        終点Z = 枠3区切2下Z
                    End If
                    ' Segment 60 runs from (31.5, 10) to (31.366, 10.5).
                    If 線番号 = 60 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3矢1X
                        終点Y = 0
                        終点Z = 枠3矢1Z
                    End If
                    ' Segment 61 runs from (31.5, 10) to (31.634, 10.5).
                    If 線番号 = 61 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3矢2X
                        終点Y = 0
                        終点Z = 枠3矢2Z
                    End If
                    ' With RadioButton90 off, segment 1 runs from the bore corner (10, −10) to A
                    ' at (10, −12.5).
                    If HomeDetailSettingsForm.Instance.RadioButton90.Checked And 線番号 = 1 Then
                    Else
                        ' Each pass reaches this Select once, so a listed segment is drawn at most
                        ' once per block.
                        Select Case 線番号
                            ' Case values listed here are skipped. This block draws 1, 2, 5,
                            ' 6, 10–19, 38–46, 58 and 59: datum A, frame 2, and the leaders to
                            ' frame 2 and B.
                            Case 3, 4, 7, 8, 9, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 60, 61
                            ' Only segments missing from the list above reach this branch.
                            Case Else
                                図設計図.Instance.RadioButton25.Checked = True
                                ' Each drawn segment gets a new 31-element array, and only indices
                                ' 0 to 5, 7, 8 and 19 are set.
                                Dim 記号線2(30) As Double
                                記号線2(0) = 始点X
                                記号線2(1) = 始点Y
                                記号線2(2) = 始点Z
                                記号線2(3) = 終点X
                                記号線2(4) = 終点Y
                                記号線2(5) = 終点Z
                                記号線2(7) = 0
                                記号線2(8) = 1
                                記号線2(19) = 0
                                図設計図.Instance.線画(記号線2)
                        End Select
                    End If
                    図設計図.Instance.RadioButton23.Checked = True
                    線番号 += 1
                Loop While 線番号 <= 61
                塗分割2 = 20
                ' This is the same triangle A fill as in the RadioButton27 block.
                For 塗番号2 = 1 To 塗分割2
                    線種 = 1
                    始点X = A三角上X
                    始点Y = 0
                    始点Z = A三角上Z - 塗番号2 * (A三角上Z - A三角下Z) / 塗分割2
                    終点X = A三角右X
                    終点Y = 0
                    終点Z = A三角右Z
                    図設計図.Instance.RadioButton25.Checked = True
                    ' At f = 0.5 the step is 0.035. Pass 1 runs from (10, −12.185) to the tip
                    ' (10.35, −12.5).
                    Dim 三角塗線2(30) As Double
                    三角塗線2(0) = 始点X
                    三角塗線2(1) = 始点Y
                    三角塗線2(2) = 始点Z
                    三角塗線2(3) = 終点X
                    三角塗線2(4) = 終点Y
                    三角塗線2(5) = 終点Z
                    三角塗線2(7) = 0
                    三角塗線2(8) = 1
                    三角塗線2(19) = 0
                    図設計図.Instance.線画(三角塗線2)
                Next
                矢線数 = 20
                ' Frame 2's symbol is drawn as line segments, not as text. The loop draws two
                ' parallel arrows inside the first cell, starting 0.3f right of and 0.3f above
                ' 枠2左下 and 0.5f apart. Each shaft is 1.7f long at 60°: with f = 1 it rises
                ' 0.85 in X and ≈ 1.472 in Z. The barbs leave the tips at 45° and 75°. Only
                ' passes 1 to 6 and 8 set a segment, and pass 4 joins the two start points.
                ' Passes 7 and 9 to 20 match no If and redraw the last segment set.
                For 矢線番号 = 1 To 矢線数
                    線種 = 1
                    矢起点寸法X = 0.3 / (倍率 / 3.5) * (表示寸法 / 50)
                    矢起点寸法Z = 0.3 / (倍率 / 3.5) * (表示寸法 / 50)
                    矢起点X = 枠2左下X + 矢起点寸法X
                    矢起点Z = 枠2左下Z + 矢起点寸法Z
                    矢線1X寸法 = 1.7 * Math.Cos(60 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢線1Z寸法 = 1.7 * Math.Sin(60 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢先端1X = 矢起点X + 矢線1X寸法
                    矢先端1Z = 矢起点Z + 矢線1Z寸法
                    矢羽1X寸法 = -0.7 * Math.Cos(45 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽1Z寸法 = -0.7 * Math.Sin(45 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽1X = 矢先端1X + 矢羽1X寸法
                    矢羽1Z = 矢先端1Z + 矢羽1Z寸法
                    矢羽2X寸法 = -0.7 * Math.Cos(75 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽2Z寸法 = -0.7 * Math.Sin(75 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽2X = 矢先端1X + 矢羽2X寸法
                    矢羽2Z = 矢先端1Z + 矢羽2Z寸法
                    矢間隔 = 0.5 / (倍率 / 3.5) * (表示寸法 / 50)
                    矢起点2X = 矢起点X + 矢間隔
                    矢起点2Z = 矢起点Z
                    矢線2X寸法 = 1.7 * Math.Cos(60 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢線2Z寸法 = 1.7 * Math.Sin(60 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢先端2X = 矢起点2X + 矢線2X寸法
                    矢先端2Z = 矢起点2Z + 矢線2Z寸法
                    矢羽3X寸法 = -0.7 * Math.Cos(45 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽3Z寸法 = -0.7 * Math.Sin(45 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽3X = 矢先端2X + 矢羽3X寸法
                    矢羽3Z = 矢先端2Z + 矢羽3Z寸法
                    矢羽4X寸法 = -0.7 * Math.Cos(75 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽4Z寸法 = -0.7 * Math.Sin(75 * 円周率 / 180) / (倍率 / 3.5) * (表示寸法 / 50)
                    矢羽4X = 矢先端2X + 矢羽4X寸法
                    矢羽4Z = 矢先端2Z + 矢羽4Z寸法
                    ' Pass 1 draws the first shaft from (31.15, −8.85) to about (31.575, −8.114).
                    ' The whole symbol stays inside the first cell, which runs from X = 31 to 32
                    ' and Z = −9 to −8.
                    If 矢線番号 = 1 Then
                        始点X = 矢起点X
                        始点Y = 0
                        始点Z = 矢起点Z
                        終点X = 矢先端1X
                        終点Y = 0
                        終点Z = 矢先端1Z
                    End If
                    ' Pass 2 draws the 45° barb back to about (31.328, −8.361).
                    If 矢線番号 = 2 Then
                        始点X = 矢先端1X
                        始点Y = 0
                        始点Z = 矢先端1Z
                        終点X = 矢羽1X
                        終点Y = 0
                        終点Z = 矢羽1Z
                    End If
                    ' Pass 3 draws the 75° barb to about (31.484, −8.452).
                    If 矢線番号 = 3 Then
                        始点X = 矢先端1X
                        始点Y = 0
                        始点Z = 矢先端1Z
                        終点X = 矢羽2X
                        終点Y = 0
                        終点Z = 矢羽2Z
                    End If
                    ' Pass 4 runs along the base from (31.15, −8.85) to the second start point
                    ' (31.4, −8.85).
                    If 矢線番号 = 4 Then
                        始点X = 矢起点X
                        始点Y = 0
                        始点Z = 矢起点Z
                        終点X = 矢起点2X
                        終点Y = 0
                        終点Z = 矢起点2Z
                    End If
                    ' Pass 5 draws the second shaft, to about (31.825, −8.114).
                    If 矢線番号 = 5 Then
                        始点X = 矢起点2X
                        始点Y = 0
                        始点Z = 矢起点2Z
                        終点X = 矢先端2X
                        終点Y = 0
                        終点Z = 矢先端2Z
                    End If
                    ' Pass 6 draws the second 45° barb, to about (31.578, −8.361); pass 7 draws it
                    ' again.
                    If 矢線番号 = 6 Then
                        始点X = 矢先端2X
                        始点Y = 0
                        始点Z = 矢先端2Z
                        終点X = 矢羽3X
                        終点Y = 0
                        終点Z = 矢羽3Z
                    End If
                    ' Pass 8 draws the second 75° barb, to about (31.734, −8.452), and passes 9 to
                    ' 20 draw it again.
                    If 矢線番号 = 8 Then
                        始点X = 矢先端2X
                        始点Y = 0
                        始点Z = 矢先端2Z
                        終点X = 矢羽4X
                        終点Y = 0
                        終点Z = 矢羽4Z
                    End If
                    図設計図.Instance.RadioButton25.Checked = True
                    ' Like the symbol segments, these lines carry index 8 = 1 and index 19 = 0.
                    Dim 矢印線(30) As Double
                    矢印線(0) = 始点X
                    矢印線(1) = 始点Y
                    矢印線(2) = 始点Z
                    矢印線(3) = 終点X
                    矢印線(4) = 終点Y
                    矢印線(5) = 終点Z
                    矢印線(7) = 0
                    矢印線(8) = 1
                    矢印線(19) = 0
                    図設計図.Instance.線画(矢印線)
                Next
                文字数2 = 50
                ' Only passes 1, 7 and 8 set text: "A" in frame A, TextBox70's text in the
                ' middle cell and "A" in the last cell. Every other pass repeats the last text
                ' set, and the first cell holds the drawn arrows from the 矢線番号 loop above.
                For 文字番号2 = 1 To 文字数2
                    文字補正 = CSng(0.3 / (倍率 / 3.5) * (表示寸法 / 50))
                    図設計図.Instance.RadioButton25.Checked = True
                    ' Pass 1 puts "A" at (11.5, −12), 0.15 right of frame A's upper-left corner at
                    ' f = 0.5.
                    If 文字番号2 = 1 Then
                        始X = CSng(A枠左上X)
                        始Y = 0
                        始Z = CSng(A枠左上Z)
                        記号文字 = "A"
                    End If
                    ' Pass 7 puts TextBox70's text at (32.15, −8), in the middle cell, which runs
                    ' from X = 32 to 34.5.
                    If 文字番号2 = 7 Then
                        始X = CSng(枠2区切1上X)
                        始Y = 0
                        始Z = CSng(枠2区切1上Z)
                        記号文字 = HomeDetailSettingsForm.Instance.TextBox70.Text
                    End If
                    ' Pass 8 puts "A" at (34.65, −8), in the last cell.
                    If 文字番号2 = 8 Then
                        始X = CSng(枠2区切2上X)
                        始Y = 0
                        始Z = CSng(枠2区切2上Z)
                        記号文字 = "A"
                    End If
                    ' Index 8 is 0 here, as on every tolerance-symbol text.
                    Dim 文字配列2(12) As Object
                    文字配列2(0) = 始X + 文字補正
                    文字配列2(1) = 始Y
                    文字配列2(2) = 始Z
                    文字配列2(3) = 記号文字
                    文字配列2(8) = 0
                    図設計図.Instance.文字(文字配列2)
                    図設計図.Instance.RadioButton23.Checked = True
                Next
            End If
            ' RadioButton30 draws B with frame 3, using the same geometry as the RadioButton27 block.
            If HomeDetailSettingsForm.Instance.RadioButton30.Checked Then
                線番号 = 1
                ' Worked points in this loop keep 外半径 = 30, 歯幅 = 20 and 軸半径 = 10 but use f = 2, as
                ' with 倍率 = 3.5 and 表示寸法 = 100.
                Do
                    原点X = 0
                    原点Y = 0
                    軸端半径 = 軸半径
                    端面位置 = -歯幅 / 2
                    軸端X = 軸端半径
                    軸端Z = 端面位置
                    外端半径 = 外半径
                    外端X = 外端半径
                    外端Z = 軸端Z
                    ' At f = 2 this distance is −10.
                    A位置距離 = -5 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' A starts at X = 10.
                    A位置X = 軸端X
                    ' This is the same RadioButton90 test as in the other two blocks.
                    If HomeDetailSettingsForm.Instance.RadioButton90.Checked Then
                        ' On the axis, A would move to (0, −20).
                        A位置X = 0
                    End If
                    ' A位置Z = −10 − 10 = −20.
                    A位置Z = 軸端Z + A位置距離
                    ' At f = 2 B's distance is 12.
                    B位置距離 = 6 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' B位置X = 30 + 12 = 42.
                    B位置X = 外端X + B位置距離
                    ' B is at (42, −10).
                    B位置Z = 外端Z
                    枠1位置距離 = 10 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1位置X = 外端X
                    枠1位置Z = 外端Z - 枠1位置距離
                    枠2位置距離 = 3 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2位置X = 外端X + 枠2位置距離
                    枠2位置Z = 外端Z
                    枠3位置距離 = 3 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3位置幅 = 歯幅
                    枠3位置X = 外端X + 枠3位置距離
                    枠3位置Z = 外端Z + 枠3位置幅
                    ' The A extension is 4 long at this scale.
                    A引出長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    A引出X = A位置X
                    ' A引出 = (10, −24).
                    A引出Z = A位置Z - A引出長さ
                    枠1延長長さ = -2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1延長X = 枠1位置X
                    枠1延長Z = 枠1位置Z + 枠1延長長さ
                    枠3延長長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3延長X = 枠3位置X + 枠3延長長さ
                    枠3延長Z = 枠3位置Z
                    ' B's extension is 4 long.
                    B引出長さ = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' B引出X = 46.
                    B引出X = B位置X + B引出長さ
                    ' B引出 is at (46, −10).
                    B引出Z = B位置Z
                    A三角寸法1 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle A's tip is at (11.4, −20).
                    A三角右X = A位置X + A三角寸法1
                    A三角右Z = A位置Z
                    A三角寸法2 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    A三角上X = A位置X
                    ' Triangle A's upper base corner is at (10, −18.6).
                    A三角上Z = A位置Z + A三角寸法2
                    A三角寸法3 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    A三角下X = A位置X
                    ' Triangle A's lower base corner is at (10, −21.4).
                    A三角下Z = A位置Z - A三角寸法3
                    A接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A joins at (15.4, −20).
                    A枠接続X = A三角右X + A接続寸法
                    A枠接続Z = A三角右Z
                    A枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    A枠左上X = A枠接続X
                    ' Frame A's upper-left corner is at (15.4, −18).
                    A枠左上Z = A枠接続Z + A枠寸法1
                    A枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    A枠左下X = A枠接続X
                    ' Frame A's lower-left corner is at (15.4, −22).
                    A枠左下Z = A枠接続Z - A枠寸法2
                    A枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A's upper-right corner is at (19.4, −18).
                    A枠右上X = A枠左上X + A枠寸法3
                    A枠右上Z = A枠左上Z
                    A枠寸法4 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame A's lower-right corner is at (19.4, −22).
                    A枠右下X = A枠左下X + A枠寸法4
                    A枠右下Z = A枠左下Z
                    B三角寸法1 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    B三角下X = B位置X
                    ' Triangle B's tip is at (42, −11.4).
                    B三角下Z = B位置Z - B三角寸法1
                    B三角寸法2 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle B's left base corner is at (40.6, −10).
                    B三角左X = B位置X - B三角寸法2
                    B三角左Z = B位置Z
                    B三角寸法3 = 0.7 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Triangle B's right base corner is at (43.4, −10).
                    B三角右X = B位置X + B三角寸法3
                    B三角右Z = B位置Z
                    B接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠接続X = B三角下X
                    ' Frame B joins at (42, −15.4).
                    B枠接続Z = B三角下Z - B接続寸法
                    B枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame B's upper-left corner is at (40, −15.4).
                    B枠左上X = B枠接続X - B枠寸法1
                    B枠左上Z = B枠接続Z
                    B枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    ' Frame B's upper-right corner is at (44, −15.4).
                    B枠右上X = B枠接続X + B枠寸法2
                    B枠右上Z = B枠接続Z
                    B枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠左下X = B枠左上X
                    ' Frame B's lower-left corner is at (40, −19.4).
                    B枠左下Z = B枠左上Z - B枠寸法3
                    B枠寸法4 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    B枠右下X = B枠右上X
                    ' Frame B's lower-right corner is at (44, −19.4).
                    B枠右下Z = B枠右上Z - B枠寸法4
                    枠1接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1接続X = 枠1位置X + 枠1接続寸法
                    枠1接続Z = 枠1位置Z
                    枠1枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1左下X = 枠1接続X
                    枠1左下Z = 枠1接続Z - 枠1枠寸法1
                    枠1枠寸法2 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1右下X = 枠1左下X + 枠1枠寸法2
                    枠1右下Z = 枠1左下Z
                    枠1枠寸法3 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1左上X = 枠1接続X
                    枠1左上Z = 枠1接続Z + 枠1枠寸法3
                    枠1枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1右上X = 枠1左上X + 枠1枠寸法4
                    枠1右上Z = 枠1左上Z
                    枠1区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切1上X = 枠1左上X + 枠1区切寸法1
                    枠1区切1上Z = 枠1左上Z
                    枠1区切寸法2 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切1下X = 枠1左下X + 枠1区切寸法2
                    枠1区切1下Z = 枠1左下Z
                    枠1区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切2上X = 枠1左上X + 枠1区切寸法3
                    枠1区切2上Z = 枠1左上Z
                    枠1区切寸法4 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1区切2下X = 枠1左下X + 枠1区切寸法4
                    枠1区切2下Z = 枠1左下Z
                    枠1矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠1矢1X = 枠1位置X + 枠1矢寸法
                    枠1矢1Z = 枠1位置Z + 枠1矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠1矢2X = 枠1位置X + 枠1矢寸法
                    枠1矢2Z = 枠1位置Z - 枠1矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2接続X = 枠2位置X
                    枠2接続Z = 枠2位置Z + 枠2接続寸法
                    枠2枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2左下X = 枠2接続X - 枠2枠寸法1
                    枠2左下Z = 枠2接続Z
                    枠2枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切1下X = 枠2接続X + 枠2枠寸法2
                    枠2区切1下Z = 枠2接続Z
                    枠2枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2左上X = 枠2左下X
                    枠2左上Z = 枠2接続Z + 枠2枠寸法3
                    枠2枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2右下X = 枠2左下X + 枠2枠寸法4
                    枠2右下Z = 枠2左下Z
                    枠2枠寸法5 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2右上X = 枠2左上X + 枠2枠寸法5
                    枠2右上Z = 枠2左上Z
                    枠2区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切1上X = 枠2左上X + 枠2区切寸法1
                    枠2区切1上Z = 枠2左上Z
                    枠2区切寸法2 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切2上X = 枠2左上X + 枠2区切寸法2
                    枠2区切2上Z = 枠2左上Z
                    枠2区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2区切2下X = 枠2左下X + 枠2区切寸法3
                    枠2区切2下Z = 枠2左下Z
                    枠2矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠2矢1X = 枠2位置X - 枠2矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2矢1Z = 枠2位置Z + 枠2矢寸法
                    枠2矢2X = 枠2位置X + 枠2矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠2矢2Z = 枠2位置Z + 枠2矢寸法
                    枠3接続寸法 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3接続X = 枠3位置X
                    枠3接続Z = 枠3位置Z + 枠3接続寸法
                    枠3枠寸法1 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3左下X = 枠3接続X - 枠3枠寸法1
                    枠3左下Z = 枠3接続Z
                    枠3枠寸法2 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切1下X = 枠3接続X + 枠3枠寸法2
                    枠3区切1下Z = 枠3接続Z
                    枠3枠寸法3 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3左上X = 枠3左下X
                    枠3左上Z = 枠3接続Z + 枠3枠寸法3
                    枠3枠寸法4 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3右下X = 枠3左下X + 枠3枠寸法4
                    枠3右下Z = 枠3左下Z
                    枠3枠寸法5 = 9 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3右上X = 枠3左上X + 枠3枠寸法5
                    枠3右上Z = 枠3左上Z
                    枠3区切寸法1 = 2 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切1上X = 枠3左上X + 枠3区切寸法1
                    枠3区切1上Z = 枠3左上Z
                    枠3区切寸法2 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切2上X = 枠3左上X + 枠3区切寸法2
                    枠3区切2上Z = 枠3左上Z
                    枠3区切寸法3 = 7 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3区切2下X = 枠3左下X + 枠3区切寸法3
                    枠3区切2下Z = 枠3左下Z
                    枠3矢寸法 = 1 / (倍率 / 3.5) * (表示寸法 / 50)
                    枠3矢1X = 枠3位置X - 枠3矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠3矢1Z = 枠3位置Z + 枠3矢寸法
                    枠3矢2X = 枠3位置X + 枠3矢寸法 * Math.Tan(15 * 円周率 / 180)
                    枠3矢2Z = 枠3位置Z + 枠3矢寸法
                    ' This is the same segment table as in the RadioButton27 block.
                    If 線番号 = 1 Then
                        始点X = 軸端X
                        始点Y = 0
                        始点Z = 軸端Z
                        終点X = A位置X
                        終点Y = 0
                        終点Z = A位置Z
                    End If
                    ' Segment 2 runs from (10, −20) to (10, −24) and is skipped in this block.
                    If 線番号 = 2 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A引出X
                        終点Y = 0
                        終点Z = A引出Z
                    End If
                    ' Segment 3 runs from (30, −10) to (30, −30) and is skipped here.
                    If 線番号 = 3 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = 枠1位置X
                        終点Y = 0
                        終点Z = 枠1位置Z
                    End If
                    ' Segment 4 runs from (30, −30) to (30, −34) and is skipped here.
                    If 線番号 = 4 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1延長X
                        終点Y = 0
                        終点Z = 枠1延長Z
                    End If
                    ' Segment 5 runs from the outer corner (30, −10) to (36, −10) and is drawn
                    ' here, although frame 2 itself is not.
                    If 線番号 = 5 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = 枠2位置X
                        終点Y = 0
                        終点Z = 枠2位置Z
                    End If
                    ' Segment 6 runs from (30, −10) to B at (42, −10) and is drawn here.
                    If 線番号 = 6 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 外端Z
                        終点X = B位置X
                        終点Y = 0
                        終点Z = B位置Z
                    End If
                    ' Segment 7 runs from B (42, −10) to (46, −10) and is drawn here.
                    If 線番号 = 7 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B引出X
                        終点Y = 0
                        終点Z = B引出Z
                    End If
                    ' Segment 8 runs from (30, 10) to frame 3's anchor (36, 10) on the face Z = 10
                    ' and is drawn here.
                    If 線番号 = 8 Then
                        始点X = 外端X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3位置X
                        終点Y = 0
                        終点Z = 枠3位置Z
                    End If
                    ' Segment 9 runs from (36, 10) to (40, 10) and is drawn here.
                    If 線番号 = 9 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3延長X
                        終点Y = 0
                        終点Z = 枠3延長Z
                    End If
                    ' Segment 10 runs from (10, −20) to (10, −18.6) and is skipped here, with the
                    ' rest of triangle A and frame A.
                    If 線番号 = 10 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A三角上X
                        終点Y = 0
                        終点Z = A三角上Z
                    End If
                    ' Segment 11 runs from (10, −18.6) to (11.4, −20).
                    If 線番号 = 11 Then
                        始点X = A三角上X
                        始点Y = 0
                        始点Z = A三角上Z
                        終点X = A三角右X
                        終点Y = 0
                        終点Z = A三角右Z
                    End If
                    ' Segment 12 runs from (10, −20) to (10, −21.4).
                    If 線番号 = 12 Then
                        始点X = A位置X
                        始点Y = 0
                        始点Z = A位置Z
                        終点X = A三角下X
                        終点Y = 0
                        終点Z = A三角下Z
                    End If
                    ' Segment 13 runs from (10, −21.4) to (11.4, −20).
                    If 線番号 = 13 Then
                        始点X = A三角下X
                        始点Y = 0
                        始点Z = A三角下Z
                        終点X = A三角右X
                        終点Y = 0
                        終点Z = A三角右Z
                    End If
                    ' Segment 14 runs from (11.4, −20) to (15.4, −20).
                    If 線番号 = 14 Then
                        始点X = A三角右X
                        始点Y = 0
                        始点Z = A三角右Z
                        終点X = A枠接続X
                        終点Y = 0
                        終点Z = A枠接続Z
                    End If
                    ' Segment 15 runs from (15.4, −20) to (15.4, −18).
                    If 線番号 = 15 Then
                        始点X = A枠接続X
                        始点Y = 0
                        始点Z = A枠接続Z
                        終点X = A枠左上X
                        終点Y = 0
                        終点Z = A枠左上Z
                    End If
                    ' Segment 16 runs from (15.4, −18) to (19.4, −18).
                    If 線番号 = 16 Then
                        始点X = A枠左上X
                        始点Y = 0
                        始点Z = A枠左上Z
                        終点X = A枠右上X
                        終点Y = 0
                        終点Z = A枠右上Z
                    End If
                    ' Segment 17 runs from (15.4, −20) to (15.4, −22).
                    If 線番号 = 17 Then
                        始点X = A枠接続X
                        始点Y = 0
                        始点Z = A枠接続Z
                        終点X = A枠左下X
                        終点Y = 0
                        終点Z = A枠左下Z
                    End If
                    ' Segment 18 runs from (15.4, −22) to (19.4, −22).
                    If 線番号 = 18 Then
                        始点X = A枠左下X
                        始点Y = 0
                        始点Z = A枠左下Z
                        終点X = A枠右下X
                        終点Y = 0
                        終点Z = A枠右下Z
                    End If
                    ' Segment 19 runs from (19.4, −18) to (19.4, −22).
                    If 線番号 = 19 Then
                        始点X = A枠右上X
                        始点Y = 0
                        始点Z = A枠右上Z
                        終点X = A枠右下X
                        終点Y = 0
                        終点Z = A枠右下Z
                    End If
                    ' Segment 20 runs from B (42, −10) to (40.6, −10) and is drawn here.
                    If 線番号 = 20 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B三角左X
                        終点Y = 0
                        終点Z = B三角左Z
                    End If
                    ' Segment 21 runs from (40.6, −10) to the tip (42, −11.4).
                    If 線番号 = 21 Then
                        始点X = B三角左X
                        始点Y = 0
                        始点Z = B三角左Z
                        終点X = B三角下X
                        終点Y = 0
                        終点Z = B三角下Z
                    End If
                    ' Segment 22 runs from (42, −10) to (43.4, −10).
                    If 線番号 = 22 Then
                        始点X = B位置X
                        始点Y = 0
                        始点Z = B位置Z
                        終点X = B三角右X
                        終点Y = 0
                        終点Z = B三角右Z
                    End If
                    ' Segment 23 runs from (43.4, −10) to the tip (42, −11.4).
                    If 線番号 = 23 Then
                        始点X = B三角右X
                        始点Y = 0
                        始点Z = B三角右Z
                        終点X = B三角下X
                        終点Y = 0
                        終点Z = B三角下Z
                    End If
                    ' Segment 24 runs from the tip down to frame B's join point, from (42, −11.4)
                    ' to (42, −15.4).
                    If 線番号 = 24 Then
                        始点X = B三角下X
                        始点Y = 0
                        始点Z = B三角下Z
                        終点X = B枠接続X
                        終点Y = 0
                        終点Z = B枠接続Z
                    End If
                    ' Segment 25 runs from (42, −15.4) to (40, −15.4).
                    If 線番号 = 25 Then
                        始点X = B枠接続X
                        始点Y = 0
                        始点Z = B枠接続Z
                        終点X = B枠左上X
                        終点Y = 0
                        終点Z = B枠左上Z
                    End If
                    ' Segment 26 is frame B's left side, from (40, −15.4) to (40, −19.4).
                    If 線番号 = 26 Then
                        始点X = B枠左上X
                        始点Y = 0
                        始点Z = B枠左上Z
                        終点X = B枠左下X
                        終点Y = 0
                        終点Z = B枠左下Z
                    End If
                    ' Segment 27 runs from (42, −15.4) to (44, −15.4).
                    If 線番号 = 27 Then
                        始点X = B枠接続X
                        始点Y = 0
                        始点Z = B枠接続Z
                        終点X = B枠右上X
                        終点Y = 0
                        終点Z = B枠右上Z
                    End If
                    ' Segment 28 is frame B's right side, from (44, −15.4) to (44, −19.4).
                    If 線番号 = 28 Then
                        始点X = B枠右上X
                        始点Y = 0
                        始点Z = B枠右上Z
                        終点X = B枠右下X
                        終点Y = 0
                        終点Z = B枠右下Z
                    End If
                    ' Segment 29 is frame B's bottom, from (40, −19.4) to (44, −19.4).
                    If 線番号 = 29 Then
                        始点X = B枠左下X
                        始点Y = 0
                        始点Z = B枠左下Z
                        終点X = B枠右下X
                        終点Y = 0
                        終点Z = B枠右下Z
                    End If
                    ' Segment 30 runs from (30, −30) to (34, −30) and is skipped here, with all of
                    ' frame 1.
                    If 線番号 = 30 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1接続X
                        終点Y = 0
                        終点Z = 枠1接続Z
                    End If
                    ' Segment 31 runs from (34, −30) to (34, −28).
                    If 線番号 = 31 Then
                        始点X = 枠1接続X
                        始点Y = 0
                        始点Z = 枠1接続Z
                        終点X = 枠1左上X
                        終点Y = 0
                        終点Z = 枠1左上Z
                    End If
                    ' Segment 32 runs from (34, −30) to (34, −32).
                    If 線番号 = 32 Then
                        始点X = 枠1接続X
                        始点Y = 0
                        始点Z = 枠1接続Z
                        終点X = 枠1左下X
                        終点Y = 0
                        終点Z = 枠1左下Z
                    End If
                    ' Segment 33 runs from (34, −28) to (52, −28).
                    If 線番号 = 33 Then
                        始点X = 枠1左上X
                        始点Y = 0
                        始点Z = 枠1左上Z
                        終点X = 枠1右上X
                        終点Y = 0
                        終点Z = 枠1右上Z
                    End If
                    ' Segment 34 runs from (34, −32) to (52, −32).
                    If 線番号 = 34 Then
                        始点X = 枠1左下X
                        始点Y = 0
                        始点Z = 枠1左下Z
                        終点X = 枠1右下X
                        終点Y = 0
                        終点Z = 枠1右下Z
                    End If
                    ' Segment 35 runs from (52, −28) to (52, −32).
                    If 線番号 = 35 Then
                        始点X = 枠1右上X
                        始点Y = 0
                        始点Z = 枠1右上Z
                        終点X = 枠1右下X
                        終点Y = 0
                        終点Z = 枠1右下Z
                    End If
                    ' Segment 36 is a separator at X = 38.
                    If 線番号 = 36 Then
                        始点X = 枠1区切1上X
                        始点Y = 0
                        始点Z = 枠1区切1上Z
                        終点X = 枠1区切1下X
                        終点Y = 0
                        終点Z = 枠1区切1下Z
                    End If
                    ' Segment 37 is a separator at X = 48.
                    If 線番号 = 37 Then
                        始点X = 枠1区切2上X
                        始点Y = 0
                        始点Z = 枠1区切2上Z
                        終点X = 枠1区切2下X
                        終点Y = 0
                        終点Z = 枠1区切2下Z
                    End If
                    ' Segment 56 runs from (30, −30) to (32, −29.464).
                    If 線番号 = 56 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1矢1X
                        終点Y = 0
                        終点Z = 枠1矢1Z
                    End If
                    ' Segment 57 runs from (30, −30) to (32, −30.536).
                    If 線番号 = 57 Then
                        始点X = 枠1位置X
                        始点Y = 0
                        始点Z = 枠1位置Z
                        終点X = 枠1矢2X
                        終点Y = 0
                        終点Z = 枠1矢2Z
                    End If
                    ' Segment 38 runs from (36, −10) to (36, −6) and is skipped here, with all of
                    ' frame 2.
                    If 線番号 = 38 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2接続X
                        終点Y = 0
                        終点Z = 枠2接続Z
                    End If
                    ' Segment 39 runs from (36, −6) to (38, −6).
                    If 線番号 = 39 Then
                        始点X = 枠2接続X
                        始点Y = 0
                        始点Z = 枠2接続Z
                        終点X = 枠2区切1下X
                        終点Y = 0
                        終点Z = 枠2区切1下Z
                    End If
                    ' Segment 40 runs from (36, −6) to (34, −6).
                    If 線番号 = 40 Then
                        始点X = 枠2接続X
                        始点Y = 0
                        始点Z = 枠2接続Z
                        終点X = 枠2左下X
                        終点Y = 0
                        終点Z = 枠2左下Z
                    End If
                    ' Segment 41 runs from (34, −6) to (52, −6).
                    If 線番号 = 41 Then
                        始点X = 枠2左下X
                        始点Y = 0
                        始点Z = 枠2左下Z
                        終点X = 枠2右下X
                        終点Y = 0
                        終点Z = 枠2右下Z
                    End If
                    ' Segment 42 runs from (34, −6) to (34, −2).
                    If 線番号 = 42 Then
                        始点X = 枠2左下X
                        始点Y = 0
                        始点Z = 枠2左下Z
                        終点X = 枠2左上X
                        終点Y = 0
                        終点Z = 枠2左上Z
                    End If
                    ' Segment 43 runs from (34, −2) to (52, −2).
                    If 線番号 = 43 Then
                        始点X = 枠2左上X
                        始点Y = 0
                        始点Z = 枠2左上Z
                        終点X = 枠2右上X
                        終点Y = 0
                        終点Z = 枠2右上Z
                    End If
                    ' Segment 44 runs from (52, −2) to (52, −6).
                    If 線番号 = 44 Then
                        始点X = 枠2右上X
                        始点Y = 0
                        始点Z = 枠2右上Z
                        終点X = 枠2右下X
                        終点Y = 0
                        終点Z = 枠2右下Z
                    End If
                    ' Segment 45 is a separator at X = 38.
                    If 線番号 = 45 Then
                        始点X = 枠2区切1上X
                        始点Y = 0
                        始点Z = 枠2区切1上Z
                        終点X = 枠2区切1下X
                        終点Y = 0
                        終点Z = 枠2区切1下Z
                    End If
                    ' Segment 46 is a separator at X = 48.
                    If 線番号 = 46 Then
                        始点X = 枠2区切2上X
                        始点Y = 0
                        始点Z = 枠2区切2上Z
                        終点X = 枠2区切2下X
                        終点Y = 0
                        終点Z = 枠2区切2下Z
                    End If
                    ' Segment 58 runs from (36, −10) to (35.464, −8).
                    If 線番号 = 58 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2矢1X
                        終点Y = 0
                        終点Z = 枠2矢1Z
                    End If
                    ' Segment 59 runs from (36, −10) to (36.536, −8).
                    If 線番号 = 59 Then
                        始点X = 枠2位置X
                        始点Y = 0
                        始点Z = 枠2位置Z
                        終点X = 枠2矢2X
                        終点Y = 0
                        終点Z = 枠2矢2Z
                    End If
                    ' Segment 47 runs from frame 3's anchor (36, 10) up to (36, 14) and is drawn
                    ' here.
                    If 線番号 = 47 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3接続X
                        終点Y = 0
                        終点Z = 枠3接続Z
                    End If
                    ' Segment 48 runs from (36, 14) to (38, 14), part of frame 3's bottom edge.
                    If 線番号 = 48 Then
                        始点X = 枠3接続X
                        始点Y = 0
                        始点Z = 枠3接続Z
                        終点X = 枠3区切1下X
                        終点Y = 0
                        終点Z = 枠3区切1下Z
                    End If
                    ' Segment 49 runs from (36, 14) to (34, 14).
                    If 線番号 = 49 Then
                        始点X = 枠3接続X
                        始点Y = 0
                        始点Z = 枠3接続Z
                        終点X = 枠3左下X
                        終点Y = 0
                        終点Z = 枠3左下Z
                    End If
                    ' Segment 50 is frame 3's left side, from (34, 14) to (34, 18).
                    If 線番号 = 50 Then
                        始点X = 枠3左下X
                        始点Y = 0
                        始点Z = 枠3左下Z
                        終点X = 枠3左上X
                        終点Y = 0
                        終点Z = 枠3左上Z
                    End If
                    ' Segment 51 is frame 3's top, from (34, 18) to (52, 18).
                    If 線番号 = 51 Then
                        始点X = 枠3左上X
                        始点Y = 0
                        始点Z = 枠3左上Z
                        終点X = 枠3右上X
                        終点Y = 0
                        終点Z = 枠3右上Z
                    End If
                    ' Segment 52 is frame 3's bottom, from (34, 14) to (52, 14), so it covers
                    ' segments 48 and 49.
                    If 線番号 = 52 Then
                        始点X = 枠3左下X
                        始点Y = 0
                        始点Z = 枠3左下Z
                        終点X = 枠3右下X
                        終点Y = 0
                        終点Z = 枠3右下Z
                    End If
                    ' Segment 53 is frame 3's right side, from (52, 18) to (52, 14).
                    If 線番号 = 53 Then
                        始点X = 枠3右上X
                        始点Y = 0
                        始点Z = 枠3右上Z
                        終点X = 枠3右下X
                        終点Y = 0
                        終点Z = 枠3右下Z
                    End If
                    ' Segment 54 is a separator at X = 38, from Z = 18 to 14, which closes the "∥"
                    ' cell.
                    If 線番号 = 54 Then
                        始点X = 枠3区切1上X
                        始点Y = 0
                        始点Z = 枠3区切1上Z
                        終点X = 枠3区切1下X
                        終点Y = 0
                        終点Z = 枠3区切1下Z
                    End If
                    ' Segment 55 is a separator at X = 48, which opens the last cell, holding "B".
                    If 線番号 = 55 Then
                        始点X = 枠3区切2上X
                        始点Y = 0
                        始点Z = 枠3区切2上Z
                        終点X = 枠3区切2下X
                        終点Y = 0
                        終点Z = 枠3区切2下Z
                    End If
                    ' Segment 60 runs from frame 3's anchor (36, 10) to (35.464, 12), one barb of
                    ' the arrowhead at the end of leader 8.
                    If 線番号 = 60 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3矢1X
                        終点Y = 0
                        終点Z = 枠3矢1Z
                    End If
                    ' Segment 61 is the other barb, from (36, 10) to (36.536, 12).
                    If 線番号 = 61 Then
                        始点X = 枠3位置X
                        始点Y = 0
                        始点Z = 枠3位置Z
                        終点X = 枠3矢2X
                        終点Y = 0
                        終点Z = 枠3矢2Z
                    End If
                    ' Segment 1 is also on this block's skip list, so it is not drawn here
                    ' whichever way RadioButton90 is set.
                    If HomeDetailSettingsForm.Instance.RadioButton90.Checked And 線番号 = 1 Then
                    Else
                        ' As in the other two blocks, each pass reaches this Select once.
                        Select Case 線番号
                            ' Case values listed here are skipped. This block draws 5–9,
                            ' 20–29, 47–55, 60 and 61: B, frame 3 and their leaders.
                            Case 1, 2, 3, 4, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 56, 57, 58, 59
                            ' Only the B, frame 3 and leader segments named above reach this
                            ' branch.
                            Case Else
                                図設計図.Instance.RadioButton25.Checked = True
                                ' These segments carry index 19 = 0, like every other symbol line.
                                Dim 記号線3(30) As Double
                                記号線3(0) = 始点X
                                記号線3(1) = 始点Y
                                記号線3(2) = 始点Z
                                記号線3(3) = 終点X
                                記号線3(4) = 終点Y
                                記号線3(5) = 終点Z
                                記号線3(7) = 0
                                記号線3(8) = 1
                                記号線3(19) = 0
                                図設計図.Instance.線画(記号線3)
                        End Select
                    End If
                    図設計図.Instance.RadioButton23.Checked = True
                    線番号 += 1
                Loop While 線番号 <= 61
                塗分割3 = 20
                ' This fills triangle B with 20 lines from points stepping along its base from
                ' left to right, 1.4f / 20 apart, to the tip. Pass 20 starts at the right
                ' corner.
                For 塗番号3 = 1 To 塗分割3
                    線種 = 1
                    始点X = B三角左X + 塗番号3 * (B三角右X - B三角左X) / 塗分割3
                    始点Y = 0
                    始点Z = B三角左Z
                    終点X = B三角下X
                    終点Y = 0
                    終点Z = B三角下Z
                    図設計図.Instance.RadioButton25.Checked = True
                    ' At f = 2 the step is 0.14. Pass 1 runs from (40.74, −10) to the tip (42,
                    ' −11.4), and pass 10 runs from B itself at (42, −10) along the triangle's
                    ' centre line.
                    Dim 三角塗線3(30) As Double
                    三角塗線3(0) = 始点X
                    三角塗線3(1) = 始点Y
                    三角塗線3(2) = 始点Z
                    三角塗線3(3) = 終点X
                    三角塗線3(4) = 終点Y
                    三角塗線3(5) = 終点Z
                    三角塗線3(7) = 0
                    三角塗線3(8) = 1
                    三角塗線3(19) = 0
                    図設計図.Instance.線画(三角塗線3)
                Next
                文字数3 = 50
                ' Only passes 1, 9, 10 and 11 set text: "B" in frame B, "∥" in the first cell
                ' of frame 3, TextBox74's text in the middle and "B" in the last.
                ' Unmatched passes repeat the last text set.
                For 文字番号3 = 1 To 文字数3
                    文字補正 = CSng(0.3 / (倍率 / 3.5) * (表示寸法 / 50))
                    図設計図.Instance.RadioButton25.Checked = True
                    ' Pass 1 puts "B" at (40.6, −15.4), 0.6 right of frame B's upper-left corner
                    ' at f = 2. Passes 2 to 8 repeat it.
                    If 文字番号3 = 1 Then
                        始X = CSng(B枠左上X)
                        始Y = 0
                        始Z = CSng(B枠左上Z)
                        記号文字 = "B"
                    End If
                    ' Pass 9 puts "∥" at (34.6, 18), in frame 3's first cell, which runs from X =
                    ' 34 to 38.
                    If 文字番号3 = 9 Then
                        始X = CSng(枠3左上X)
                        始Y = 0
                        始Z = CSng(枠3左上Z)
                        記号文字 = "∥"
                    End If
                    ' Pass 10 puts TextBox74's text at (38.6, 18), in the middle cell, which runs
                    ' from 38 to 48.
                    If 文字番号3 = 10 Then
                        始X = CSng(枠3区切1上X)
                        始Y = 0
                        始Z = CSng(枠3区切1上Z)
                        記号文字 = HomeDetailSettingsForm.Instance.TextBox74.Text
                    End If
                    ' Pass 11 puts "B" at (48.6, 18), in the last cell, and passes 12 to 50 repeat
                    ' it.
                    If 文字番号3 = 11 Then
                        始X = CSng(枠3区切2上X)
                        始Y = 0
                        始Z = CSng(枠3区切2上Z)
                        記号文字 = "B"
                    End If
                    ' Index 8 is 0 here, matching the other symbol texts and unlike the dimension
                    ' texts.
                    Dim 文字配列3(12) As Object
                    文字配列3(0) = 始X + 文字補正
                    文字配列3(1) = 始Y
                    文字配列3(2) = 始Z
                    文字配列3(3) = 記号文字
                    文字配列3(8) = 0
                    図設計図.Instance.文字(文字配列3)
                    図設計図.Instance.RadioButton23.Checked = True
                Next
            End If
            座標倍率 = 元座標倍率
        End If
    End Sub

End Class
