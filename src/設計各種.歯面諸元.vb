' Computes eight tooth-surface figures by reading parameter arrays from the shared instances of
' other forms, running a short chain of trigonometry on a few of their entries, and packing the
' results into slots 1 to 8 of a 16-element array. Both functions have the same body. They differ
' only in whether the design array comes from 諸元設計 or from BuildGearParameters on 設計諸元設計.Instance.
' Each function records whether RadioButton34 or RadioButton40 on 設定表示設定.Instance is checked,
' checks RadioButton42 if so, fetches the design array, re-checks the recorded buttons and then
' fetches the design array a second time. Results 2, 5 and 6 draw on the second fetch and the rest
' on the first, so the order of these steps decides which radio setting each result reflects.
Partial Public Class 設計各種
    Inherits Form

#Region "歯面諸元データを返す"
    ''' <summary>
    ''' The function changes Checked on the settings-form radio buttons partway through. WinForms
    ''' raises CheckedChanged whenever Checked actually changes, so any handler on those buttons
    ''' runs inside this function, before the first design fetch and again before the second.
    ''' </summary>
    Function 歯面諸元() As Double()

        ' Stays 0 unless RadioButton34 is checked on entry. Once RadioButton42 is checked below,
        ' this flag is the only record used to put RadioButton34 back.
        Dim ステップＡ As Double
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            ステップＡ = 1
        End If
        ' Plays the same role as ステップＡ, but for RadioButton40. The two flags are independent, so
        ' both buttons are restored when both were checked.
        Dim ステップＢ As Double
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            ステップＢ = 1
        End If
        ' RadioButton42 is checked only when one of the two recorded buttons is checked. If
        ' neither is checked, no radio button is written at any point during the call.
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If

        ' This literal π agrees with Math.PI to within about 3e-15.
        Dim 円周率 As Double
        円周率 = 3.14159265358979
        Dim 直径から半径 As Double
        直径から半径 = 2

        ' The sized Dim is discarded, because the call's return value replaces the array. Only
        ' index 5 is read, so the returned array needs at least 6 elements; otherwise an
        ' IndexOutOfRangeException is thrown.
        Dim 解析設定変数(60) As Double
        解析設定変数 = ホーム.Instance.解析設定()
        Dim データ１５ As Double
        データ１５ = 解析設定変数(5)

        ' The returned array replaces this one in the same way. Indices up to 24 are read, so the
        ' gear-settings array needs at least 25 elements.
        Dim 歯車設定変数(60) As Double
        歯車設定変数 = 設定歯車設定.Instance.歯車設定()
        Dim 歯車データ２ As Double
        歯車データ２ = 歯車設定変数(1)
        Dim 歯車データ１２ As Double
        歯車データ１２ = 歯車設定変数(11)
        Dim 歯車データ２３ As Double
        歯車データ２３ = 歯車設定変数(12)
        Dim 歯車データ２６ As Double
        歯車データ２６ = 歯車設定変数(13)
        Dim 歯車データ２９ As Double
        歯車データ２９ = 歯車設定変数(14)
        Dim 歯車データ１３ As Double
        歯車データ１３ = 歯車設定変数(21)
        Dim 歯車データ２４ As Double
        歯車データ２４ = 歯車設定変数(22)
        Dim 歯車データ２７ As Double
        歯車データ２７ = 歯車設定変数(23)
        Dim 歯車データ３０ As Double
        歯車データ３０ = 歯車設定変数(24)

        ' This first design fetch happens while RadioButton42 is forced on, if either recorded
        ' button was checked. The highest index read below is 268, so the returned array needs at
        ' least 269 elements.
        Dim 設計諸元設計変数(300) As Double
        設計諸元設計変数 = 設計諸元設計.Instance.諸元設計()
        Dim データ１２２ As Double
        データ１２２ = 設計諸元設計変数(11)
        Dim データ１ As Double
        データ１ = 設計諸元設計変数(1)
        Dim データ４ As Double
        データ４ = 設計諸元設計変数(3)
        Dim データ５ As Double
        データ５ = 設計諸元設計変数(4)
        Dim データ１８４ As Double
        データ１８４ = 設計諸元設計変数(12)
        Dim データ１８５ As Double
        データ１８５ = 設計諸元設計変数(13)
        Dim データ１８６ As Double
        データ１８６ = 設計諸元設計変数(14)
        Dim データ１８７ As Double
        データ１８７ = 設計諸元設計変数(15)
        Dim データ１８８ As Double
        データ１８８ = 設計諸元設計変数(16)
        ' Indices 17 to 19 are read again from a second design fetch after the radio buttons are
        ' restored. The copies read here feed データ１３６, データ９２ and データ１９２. The refreshed copies feed
        ' the recomputed angle and results 5 and 6.
        Dim データ２００ As Double
        データ２００ = 設計諸元設計変数(17)
        Dim データ２０１ As Double
        データ２０１ = 設計諸元設計変数(18)
        Dim データ２０２ As Double
        データ２０２ = 設計諸元設計変数(19)
        ' This value is the divisor of データ１８２. A zero here makes result 8 ±Infinity or NaN under
        ' double division, without raising an exception.
        Dim データ１１５ As Double
        データ１１５ = 設計諸元設計変数(20)
        Dim データ２ As Double
        データ２ = 設計諸元設計変数(2)
        Dim データ２０ As Double
        データ２０ = 設計諸元設計変数(31)
        Dim データ２１ As Double
        データ２１ = 設計諸元設計変数(32)
        Dim データ２２ As Double
        データ２２ = 設計諸元設計変数(33)
        ' データ２３ is read again from index 112 further down, before it is ever used. The value
        ' subtracted from データ２００ to form データ９２ therefore comes from index 112, not index 34.
        Dim データ２３ As Double
        データ２３ = 設計諸元設計変数(34)
        Dim データ２４ As Double
        データ２４ = 設計諸元設計変数(35)
        Dim データ２５ As Double
        データ２５ = 設計諸元設計変数(36)
        Dim データ２６ As Double
        データ２６ = 設計諸元設計変数(37)
        Dim データ２７ As Double
        データ２７ = 設計諸元設計変数(38)
        Dim データ３０ As Double
        データ３０ = 設計諸元設計変数(41)
        Dim データ３１ As Double
        データ３１ = 設計諸元設計変数(42)
        Dim データ３３ As Double
        データ３３ = 設計諸元設計変数(43)
        Dim データ３４ As Double
        データ３４ = 設計諸元設計変数(44)
        Dim データ３５ As Double
        データ３５ = 設計諸元設計変数(45)
        Dim データ３６ As Double
        データ３６ = 設計諸元設計変数(46)
        Dim データ２８ As Double
        データ２８ = 設計諸元設計変数(39)
        Dim データ２９ As Double
        データ２９ = 設計諸元設計変数(40)
        Dim データ４１ As Double
        データ４１ = 設計諸元設計変数(52)
        Dim データ４２ As Double
        データ４２ = 設計諸元設計変数(53)
        Dim データ４３ As Double
        データ４３ = 設計諸元設計変数(54)
        Dim データ４４ As Double
        データ４４ = 設計諸元設計変数(55)
        Dim データ４７ As Double
        データ４７ = 設計諸元設計変数(58)
        Dim データ４８ As Double
        データ４８ = 設計諸元設計変数(59)
        Dim データ４９ As Double
        データ４９ = 設計諸元設計変数(60)
        Dim データ５０ As Double
        データ５０ = 設計諸元設計変数(61)
        Dim データ５１ As Double
        データ５１ = 設計諸元設計変数(62)
        Dim データ５２ As Double
        データ５２ = 設計諸元設計変数(63)
        Dim データ５３ As Double
        データ５３ = 設計諸元設計変数(64)
        Dim データ５４ As Double
        データ５４ = 設計諸元設計変数(65)
        Dim データ５５ As Double
        データ５５ = 設計諸元設計変数(66)
        ' データ５６ (index 67) and データ５７ (index 68) set the first offset angle, and データ５８ (index 69)
        ' becomes the angle returned in result 4.
        Dim データ５６ As Double
        データ５６ = 設計諸元設計変数(67)
        Dim データ５７ As Double
        データ５７ = 設計諸元設計変数(68)
        Dim データ５８ As Double
        データ５８ = 設計諸元設計変数(69)
        Dim データ６２ As Double
        データ６２ = 設計諸元設計変数(73)
        Dim データ６０ As Double
        データ６０ = 設計諸元設計変数(71)
        Dim データ６１ As Double
        データ６１ = 設計諸元設計変数(72)
        Dim データ４５ As Double
        データ４５ = 設計諸元設計変数(56)
        Dim データ４６ As Double
        データ４６ = 設計諸元設計変数(57)
        Dim データ６５ As Double
        データ６５ = 設計諸元設計変数(77)
        Dim データ６６ As Double
        データ６６ = 設計諸元設計変数(78)
        Dim データ６７ As Double
        データ６７ = 設計諸元設計変数(79)
        Dim データ６８ As Double
        データ６８ = 設計諸元設計変数(80)
        Dim データ６９ As Double
        データ６９ = 設計諸元設計変数(81)
        Dim データ７０ As Double
        データ７０ = 設計諸元設計変数(82)
        Dim データ７１ As Double
        データ７１ = 設計諸元設計変数(83)
        Dim データ７２ As Double
        データ７２ = 設計諸元設計変数(84)
        Dim データ７３ As Double
        データ７３ = 設計諸元設計変数(85)
        Dim データ７４ As Double
        データ７４ = 設計諸元設計変数(86)
        Dim データ７５ As Double
        データ７５ = 設計諸元設計変数(87)
        Dim データ７６ As Double
        データ７６ = 設計諸元設計変数(88)
        Dim データ７７ As Double
        データ７７ = 設計諸元設計変数(89)
        Dim データ７８ As Double
        データ７８ = 設計諸元設計変数(90)
        Dim データ７９ As Double
        データ７９ = 設計諸元設計変数(91)
        ' From here on, several names declared above are assigned again from later indices; for
        ' example, データ７３, ６６, ６７ and ６８ are read from indices 101 to 104 just below. Whatever a
        ' name holds after its last assignment is the value used.
        Dim データ８０ As Double
        データ８０ = 設計諸元設計変数(92)
        データ７３ = 設計諸元設計変数(101)
        データ６６ = 設計諸元設計変数(102)
        データ６７ = 設計諸元設計変数(103)
        データ６８ = 設計諸元設計変数(104)
        Dim データ１０６ As Double
        データ１０６ = 設計諸元設計変数(105)
        Dim データ１０７ As Double
        データ１０７ = 設計諸元設計変数(106)
        Dim データ１０８ As Double
        データ１０８ = 設計諸元設計変数(107)
        Dim データ１０９ As Double
        データ１０９ = 設計諸元設計変数(108)
        Dim データ１１０ As Double
        データ１１０ = 設計諸元設計変数(109)
        Dim データ１１１ As Double
        データ１１１ = 設計諸元設計変数(110)
        データ２２ = 設計諸元設計変数(111)
        データ２３ = 設計諸元設計変数(112)
        Dim データ１１６ As Double
        データ１１６ = 設計諸元設計変数(113)
        Dim データ１１７ As Double
        データ１１７ = 設計諸元設計変数(115)
        Dim データ１１８ As Double
        データ１１８ = 設計諸元設計変数(116)
        Dim データ１１９ As Double
        データ１１９ = 設計諸元設計変数(117)
        Dim データ１２０ As Double
        データ１２０ = 設計諸元設計変数(118)
        Dim データ１２１ As Double
        データ１２１ = 設計諸元設計変数(119)
        Dim データ１２３ As Double
        データ１２３ = 設計諸元設計変数(120)
        Dim データ１２４ As Double
        データ１２４ = 設計諸元設計変数(121)
        Dim データ１２５ As Double
        データ１２５ = 設計諸元設計変数(122)
        Dim データ１２６ As Double
        データ１２６ = 設計諸元設計変数(123)
        Dim データ１２７ As Double
        データ１２７ = 設計諸元設計変数(124)
        Dim データ１２８ As Double
        データ１２８ = 設計諸元設計変数(125)
        Dim データ１２９ As Double
        データ１２９ = 設計諸元設計変数(126)
        Dim データ１３０ As Double
        データ１３０ = 設計諸元設計変数(127)
        Dim データ１３１ As Double
        データ１３１ = 設計諸元設計変数(128)
        Dim データ１３２ As Double
        データ１３２ = 設計諸元設計変数(129)
        Dim データ１３３ As Double
        データ１３３ = 設計諸元設計変数(130)
        Dim データ１３４ As Double
        データ１３４ = 設計諸元設計変数(131)
        Dim データ１３５ As Double
        データ１３５ = 設計諸元設計変数(132)
        ' データ１４８ starts from index 123, the same slot as データ１２６, and is replaced by index 145 a
        ' few lines further on.
        Dim データ１４８ As Double
        データ１４８ = 設計諸元設計変数(123)
        Dim データ１３７ As Double
        データ１３７ = 設計諸元設計変数(134)
        Dim データ１３８ As Double
        データ１３８ = 設計諸元設計変数(135)
        Dim データ１３９ As Double
        データ１３９ = 設計諸元設計変数(136)
        Dim データ１４０ As Double
        データ１４０ = 設計諸元設計変数(137)
        Dim データ１４１ As Double
        データ１４１ = 設計諸元設計変数(138)
        Dim データ１４２ As Double
        データ１４２ = 設計諸元設計変数(139)
        Dim データ１４３ As Double
        データ１４３ = 設計諸元設計変数(140)
        Dim データ１４４ As Double
        データ１４４ = 設計諸元設計変数(141)
        Dim データ１４５ As Double
        データ１４５ = 設計諸元設計変数(142)
        Dim データ１４６ As Double
        データ１４６ = 設計諸元設計変数(143)
        Dim データ１４７ As Double
        データ１４７ = 設計諸元設計変数(144)
        データ１４８ = 設計諸元設計変数(145)
        データ１３７ = 設計諸元設計変数(146)
        データ１３８ = 設計諸元設計変数(147)
        Dim データ１５２ As Double
        データ１５２ = 設計諸元設計変数(148)
        Dim データ１５３ As Double
        データ１５３ = 設計諸元設計変数(149)
        データ１４７ = 設計諸元設計変数(150)
        データ１３４ = 設計諸元設計変数(151)
        データ１３５ = 設計諸元設計変数(152)
        データ１４３ = 設計諸元設計変数(153)
        Dim データ１５８ As Double
        データ１５８ = 設計諸元設計変数(154)
        Dim データ１５９ As Double
        データ１５９ = 設計諸元設計変数(155)
        データ１５９ = 設計諸元設計変数(156)
        データ１４３ = 設計諸元設計変数(157)
        データ１３８ = 設計諸元設計変数(158)
        データ１３８ = 設計諸元設計変数(159)
        データ１５２ = 設計諸元設計変数(160)
        データ１４３ = 設計諸元設計変数(161)
        データ１５８ = 設計諸元設計変数(162)
        Dim データ１９３ As Double
        データ１９３ = 設計諸元設計変数(204)
        Dim データ１９４ As Double
        データ１９４ = 設計諸元設計変数(205)
        Dim データ１９５ As Double
        データ１９５ = 設計諸元設計変数(206)
        データ７７ = 設計諸元設計変数(207)
        データ７０ = 設計諸元設計変数(208)
        データ７１ = 設計諸元設計変数(209)
        データ７２ = 設計諸元設計変数(210)
        Dim データ２１４ As Double
        データ２１４ = 設計諸元設計変数(211)
        Dim データ２１５ As Double
        データ２１５ = 設計諸元設計変数(212)
        Dim データ２１６ As Double
        データ２１６ = 設計諸元設計変数(213)
        Dim データ２１７ As Double
        データ２１７ = 設計諸元設計変数(214)
        Dim データ２１８ As Double
        データ２１８ = 設計諸元設計変数(215)
        Dim データ２１９ As Double
        データ２１９ = 設計諸元設計変数(216)
        データ２４ = 設計諸元設計変数(217)
        データ２５ = 設計諸元設計変数(218)
        Dim データ２２２ As Double
        データ２２２ = 設計諸元設計変数(219)
        Dim データ２２３ As Double
        データ２２３ = 設計諸元設計変数(220)
        Dim データ２２４ As Double
        データ２２４ = 設計諸元設計変数(221)
        Dim データ２２５ As Double
        データ２２５ = 設計諸元設計変数(222)
        Dim データ２２６ As Double
        データ２２６ = 設計諸元設計変数(223)
        Dim データ２２７ As Double
        データ２２７ = 設計諸元設計変数(224)
        Dim データ２２８ As Double
        データ２２８ = 設計諸元設計変数(225)
        Dim データ２２９ As Double
        データ２２９ = 設計諸元設計変数(226)
        Dim データ２３０ As Double
        データ２３０ = 設計諸元設計変数(227)
        Dim データ２３１ As Double
        データ２３１ = 設計諸元設計変数(228)
        Dim データ２３２ As Double
        データ２３２ = 設計諸元設計変数(229)
        Dim データ２３３ As Double
        データ２３３ = 設計諸元設計変数(230)
        Dim データ２３４ As Double
        データ２３４ = 設計諸元設計変数(231)
        Dim データ２３５ As Double
        データ２３５ = 設計諸元設計変数(232)
        Dim データ２３６ As Double
        データ２３６ = 設計諸元設計変数(233)
        Dim データ２３７ As Double
        データ２３７ = 設計諸元設計変数(234)
        Dim データ２３８ As Double
        データ２３８ = 設計諸元設計変数(235)
        Dim データ２３９ As Double
        データ２３９ = 設計諸元設計変数(236)
        Dim データ２４０ As Double
        データ２４０ = 設計諸元設計変数(237)
        Dim データ２４１ As Double
        データ２４１ = 設計諸元設計変数(238)
        Dim データ２４２ As Double
        データ２４２ = 設計諸元設計変数(239)
        Dim データ２４３ As Double
        データ２４３ = 設計諸元設計変数(240)
        Dim データ２４４ As Double
        データ２４４ = 設計諸元設計変数(241)
        Dim データ２４５ As Double
        データ２４５ = 設計諸元設計変数(242)
        Dim データ２４６ As Double
        データ２４６ = 設計諸元設計変数(243)
        Dim データ２４７ As Double
        データ２４７ = 設計諸元設計変数(244)
        Dim データ２４８ As Double
        データ２４８ = 設計諸元設計変数(245)
        Dim データ２４９ As Double
        データ２４９ = 設計諸元設計変数(246)
        Dim データ２５０ As Double
        データ２５０ = 設計諸元設計変数(247)
        Dim データ２５１ As Double
        データ２５１ = 設計諸元設計変数(248)
        Dim データ２５２ As Double
        データ２５２ = 設計諸元設計変数(249)
        Dim データ２５３ As Double
        データ２５３ = 設計諸元設計変数(250)
        データ２４２ = 設計諸元設計変数(251)
        データ２４３ = 設計諸元設計変数(252)
        データ２４４ = 設計諸元設計変数(253)
        Dim データ２５７ As Double
        データ２５７ = 設計諸元設計変数(254)
        Dim データ２５８ As Double
        データ２５８ = 設計諸元設計変数(255)
        データ２５３ = 設計諸元設計変数(256)
        データ２４０ = 設計諸元設計変数(257)
        データ２４１ = 設計諸元設計変数(258)
        データ２４９ = 設計諸元設計変数(259)
        Dim データ２６３ As Double
        データ２６３ = 設計諸元設計変数(260)
        Dim データ２６４ As Double
        データ２６４ = 設計諸元設計変数(261)
        データ２６４ = 設計諸元設計変数(262)
        データ２４９ = 設計諸元設計変数(263)
        データ２４４ = 設計諸元設計変数(264)
        データ２４４ = 設計諸元設計変数(265)
        データ２５７ = 設計諸元設計変数(266)
        データ２４９ = 設計諸元設計変数(267)
        データ２６３ = 設計諸元設計変数(268)

        ' The angle is minus the arctangent of index 68 over index 67, so it lies in [−π/2, π/2];
        ' with both values equal to 1 it is −π/4 ≈ −0.7854. If index 68 is zero, the angle is
        ' zero, and the tangent division on the next line turns データ１３６ into NaN whatever データ２０１
        ' holds.
        Dim オフセット角１ As Double = -System.Math.Atan(データ５７ / データ５６)
        Dim データ１９６ As Double = オフセット角１
        ' Expanding the product gives データ２００·sinθ + データ２０１·cosθ. With θ = −π/4, データ２００ = 50 and
        ' データ２０１ = 10, this is (50 + 10/−1)·(−0.7071) ≈ −28.28.
        Dim データ１３６ As Double = (データ２００ + データ２０１ / System.Math.Tan(オフセット角１)) * System.Math.Sin(オフセット角１)
        ' This is the arcsine, written as Atan(x / Sqrt(1 − x²)); for example, x = 0.5 gives
        ' Atan(0.57735) ≈ 0.5236. At x = ±1 the division yields ±Infinity and Atan returns ±π/2.
        ' For |x| > 1 the square root is NaN, so result 4 becomes NaN.
        Dim データ１８９ As Double = System.Math.Atan(データ５８ / System.Math.Sqrt(-データ５８ * データ５８ + 1))
        Dim データ１１４ As Double = データ１８９
        ' This is the complement of the offset angle, so Cos(データ９９) equals the sine of the offset
        ' angle; for θ = −π/4, データ９９ is 3π/4.
        Dim データ９９ As Double = 円周率 / 2 - オフセット角１
        Dim データ１７８ As Double
        ' With データ２００ = 50 and a value of 10 at index 112, データ９２ is 40. A zero here makes データ１７８
        ' infinite or NaN.
        Dim データ９２ As Double = データ２００ - データ２３
        ' This equals データ２００·sin²θ, which is 50 × 0.5 = 25 for θ = −π/4, so データ１７８ = 25 / 40 =
        ' 0.625.
        Dim データ１９２ As Double = データ２００ * System.Math.Cos(データ９９) * System.Math.Cos(データ９９)
        データ１７８ = データ１９２ / データ９２
        ' Continuing the example with データ１１５ = 5 gives (25 − 40) / 5 = −3. The result is negative
        ' whenever データ１９２ is below データ９２.
        Dim データ１８２ As Double = (データ１９２ - データ９２) / データ１１５
        ' Re-checks whichever of RadioButton34 and RadioButton40 was checked on entry. This step
        ' comes before the second design fetch, so that fetch runs with the entry selection back
        ' in place.
        If ステップＡ = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If ステップＢ = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        データ９９ = System.Math.Atan(System.Math.Tan(データ２) / System.Math.Cos(データ１８６))
        ' This is the second design fetch, and only indices 17 to 19 are taken from it. データ９９ is
        ' then rebuilt as Acos(データ１３６ / refreshed データ２００), and the offset angle becomes π/2 minus
        ' that value, i.e. the arcsine of the same ratio, in [−π/2, π/2]. If the ratio falls
        ' outside [−1, 1], Acos returns NaN and results 2 and 5 become NaN. If both fetches agree
        ' and データ２０１ is 0, the ratio is sinθ and the angle comes back unchanged.
        Dim 設計諸元設計変数Ｂ(300) As Double
        設計諸元設計変数Ｂ = 設計諸元設計.Instance.諸元設計()
        データ２００ = 設計諸元設計変数Ｂ(17)
        データ２０１ = 設計諸元設計変数Ｂ(18)
        データ２０２ = 設計諸元設計変数Ｂ(19)
        データ９９ = System.Math.Acos(データ１３６ / データ２００)
        データ２ = System.Math.Atan(System.Math.Tan(データ９９) * System.Math.Cos(データ６２))
        オフセット角１ = 円周率 / 2 - データ９９

        ' This is the first coordinate of the refreshed (データ２００, データ２０１) pair rotated by the new
        ' angle. Continuing the example, the ratio is −28.28 / 50 ≈ −0.5657 and Acos gives ≈
        ' 2.172, so the new angle is ≈ −0.601. That gives 50·0.8247 − 10·(−0.5655) ≈ 46.89.
        Dim データ１８１ As Double = データ２００ * System.Math.Cos(オフセット角１) - データ２０１ * System.Math.Sin(オフセット角１)
        ' Passed through unchanged from index 19 of the second fetch.
        Dim データ１４９ As Double = データ２０２
        ' Index 0 and indices 9 to 15 stay 0. Slots 1 to 8 hold, in order, データ１７８, the recomputed
        ' angle, データ１３６, the arcsine of データ５８, データ１８１, データ１４９, データ１９２ and データ１８２.
        Dim 三次元データ(15) As Double
        三次元データ(1) = データ１７８
        三次元データ(2) = オフセット角１
        三次元データ(3) = データ１３６
        三次元データ(4) = データ１８９
        三次元データ(5) = データ１８１
        三次元データ(6) = データ１４９
        三次元データ(7) = データ１９２
        三次元データ(8) = データ１８２
        ' A new array is built on each call, so a caller can modify it without affecting later
        ' calls.
        Return 三次元データ
    End Function
#End Region
#Region "歯面諸元データを返す"
    ''' <summary>
    ''' Runs the same steps as 歯面諸元, with the same slot layout and the same radio-button handling.
    ''' The only difference is that both design fetches call BuildGearParameters, so the results
    ''' depend on what that method returns at indices 17 to 20, 67 to 69 and 112.
    ''' </summary>
    Function ToothSurfaceSpecificationB() As Double()

        Dim ステップＡ As Double
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            ステップＡ = 1
        End If
        Dim ステップＢ As Double
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            ステップＢ = 1
        End If
        ' RadioButton42 is forced here before any fetch, so the first BuildGearParameters call
        ' also sees the forced setting whenever a recorded button was checked.
        If 設定表示設定.Instance.RadioButton34.Checked = True Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If

        Dim 円周率 As Double
        円周率 = 3.14159265358979
        Dim 直径から半径 As Double
        直径から半径 = 2

        Dim 解析設定変数(60) As Double
        解析設定変数 = ホーム.Instance.解析設定()
        Dim データ１５ As Double
        データ１５ = 解析設定変数(5)

        Dim 歯車設定変数(60) As Double
        歯車設定変数 = 設定歯車設定.Instance.歯車設定()
        Dim 歯車データ２ As Double
        歯車データ２ = 歯車設定変数(1)
        Dim 歯車データ１２ As Double
        歯車データ１２ = 歯車設定変数(11)
        Dim 歯車データ２３ As Double
        歯車データ２３ = 歯車設定変数(12)
        Dim 歯車データ２６ As Double
        歯車データ２６ = 歯車設定変数(13)
        Dim 歯車データ２９ As Double
        歯車データ２９ = 歯車設定変数(14)
        Dim 歯車データ１３ As Double
        歯車データ１３ = 歯車設定変数(21)
        Dim 歯車データ２４ As Double
        歯車データ２４ = 歯車設定変数(22)
        Dim 歯車データ２７ As Double
        歯車データ２７ = 歯車設定変数(23)
        Dim 歯車データ３０ As Double
        歯車データ３０ = 歯車設定変数(24)

        ' This is the first of two BuildGearParameters calls per invocation. Like the other design
        ' fetches, it must return at least 269 elements.
        Dim 設計諸元設計変数(300) As Double
        設計諸元設計変数 = 設計諸元設計.Instance.BuildGearParameters()
        Dim データ１２２ As Double
        データ１２２ = 設計諸元設計変数(11)
        Dim データ１ As Double
        データ１ = 設計諸元設計変数(1)
        Dim データ４ As Double
        データ４ = 設計諸元設計変数(3)
        Dim データ５ As Double
        データ５ = 設計諸元設計変数(4)
        Dim データ１８４ As Double
        データ１８４ = 設計諸元設計変数(12)
        Dim データ１８５ As Double
        データ１８５ = 設計諸元設計変数(13)
        Dim データ１８６ As Double
        データ１８６ = 設計諸元設計変数(14)
        Dim データ１８７ As Double
        データ１８７ = 設計諸元設計変数(15)
        Dim データ１８８ As Double
        データ１８８ = 設計諸元設計変数(16)
        Dim データ２００ As Double
        データ２００ = 設計諸元設計変数(17)
        Dim データ２０１ As Double
        データ２０１ = 設計諸元設計変数(18)
        Dim データ２０２ As Double
        データ２０２ = 設計諸元設計変数(19)
        Dim データ１１５ As Double
        データ１１５ = 設計諸元設計変数(20)
        Dim データ２ As Double
        データ２ = 設計諸元設計変数(2)
        Dim データ２０ As Double
        データ２０ = 設計諸元設計変数(31)
        Dim データ２１ As Double
        データ２１ = 設計諸元設計変数(32)
        Dim データ２２ As Double
        データ２２ = 設計諸元設計変数(33)
        Dim データ２３ As Double
        データ２３ = 設計諸元設計変数(34)
        Dim データ２４ As Double
        データ２４ = 設計諸元設計変数(35)
        Dim データ２５ As Double
        データ２５ = 設計諸元設計変数(36)
        Dim データ２６ As Double
        データ２６ = 設計諸元設計変数(37)
        Dim データ２７ As Double
        データ２７ = 設計諸元設計変数(38)
        Dim データ３０ As Double
        データ３０ = 設計諸元設計変数(41)
        Dim データ３１ As Double
        データ３１ = 設計諸元設計変数(42)
        Dim データ３３ As Double
        データ３３ = 設計諸元設計変数(43)
        Dim データ３４ As Double
        データ３４ = 設計諸元設計変数(44)
        Dim データ３５ As Double
        データ３５ = 設計諸元設計変数(45)
        Dim データ３６ As Double
        データ３６ = 設計諸元設計変数(46)
        Dim データ２８ As Double
        データ２８ = 設計諸元設計変数(39)
        Dim データ２９ As Double
        データ２９ = 設計諸元設計変数(40)
        Dim データ４１ As Double
        データ４１ = 設計諸元設計変数(52)
        Dim データ４２ As Double
        データ４２ = 設計諸元設計変数(53)
        Dim データ４３ As Double
        データ４３ = 設計諸元設計変数(54)
        Dim データ４４ As Double
        データ４４ = 設計諸元設計変数(55)
        Dim データ４７ As Double
        データ４７ = 設計諸元設計変数(58)
        Dim データ４８ As Double
        データ４８ = 設計諸元設計変数(59)
        Dim データ４９ As Double
        データ４９ = 設計諸元設計変数(60)
        Dim データ５０ As Double
        データ５０ = 設計諸元設計変数(61)
        Dim データ５１ As Double
        データ５１ = 設計諸元設計変数(62)
        Dim データ５２ As Double
        データ５２ = 設計諸元設計変数(63)
        Dim データ５３ As Double
        データ５３ = 設計諸元設計変数(64)
        Dim データ５４ As Double
        データ５４ = 設計諸元設計変数(65)
        Dim データ５５ As Double
        データ５５ = 設計諸元設計変数(66)
        Dim データ５６ As Double
        データ５６ = 設計諸元設計変数(67)
        Dim データ５７ As Double
        データ５７ = 設計諸元設計変数(68)
        Dim データ５８ As Double
        データ５８ = 設計諸元設計変数(69)
        Dim データ６２ As Double
        データ６２ = 設計諸元設計変数(73)
        Dim データ６０ As Double
        データ６０ = 設計諸元設計変数(71)
        Dim データ６１ As Double
        データ６１ = 設計諸元設計変数(72)
        Dim データ４５ As Double
        データ４５ = 設計諸元設計変数(56)
        Dim データ４６ As Double
        データ４６ = 設計諸元設計変数(57)
        Dim データ６５ As Double
        データ６５ = 設計諸元設計変数(77)
        Dim データ６６ As Double
        データ６６ = 設計諸元設計変数(78)
        Dim データ６７ As Double
        データ６７ = 設計諸元設計変数(79)
        Dim データ６８ As Double
        データ６８ = 設計諸元設計変数(80)
        Dim データ６９ As Double
        データ６９ = 設計諸元設計変数(81)
        Dim データ７０ As Double
        データ７０ = 設計諸元設計変数(82)
        Dim データ７１ As Double
        データ７１ = 設計諸元設計変数(83)
        Dim データ７２ As Double
        データ７２ = 設計諸元設計変数(84)
        Dim データ７３ As Double
        データ７３ = 設計諸元設計変数(85)
        Dim データ７４ As Double
        データ７４ = 設計諸元設計変数(86)
        Dim データ７５ As Double
        データ７５ = 設計諸元設計変数(87)
        Dim データ７６ As Double
        データ７６ = 設計諸元設計変数(88)
        Dim データ７７ As Double
        データ７７ = 設計諸元設計変数(89)
        Dim データ７８ As Double
        データ７８ = 設計諸元設計変数(90)
        Dim データ７９ As Double
        データ７９ = 設計諸元設計変数(91)
        Dim データ８０ As Double
        データ８０ = 設計諸元設計変数(92)
        データ７３ = 設計諸元設計変数(101)
        データ６６ = 設計諸元設計変数(102)
        データ６７ = 設計諸元設計変数(103)
        データ６８ = 設計諸元設計変数(104)
        Dim データ１０６ As Double
        データ１０６ = 設計諸元設計変数(105)
        Dim データ１０７ As Double
        データ１０７ = 設計諸元設計変数(106)
        Dim データ１０８ As Double
        データ１０８ = 設計諸元設計変数(107)
        Dim データ１０９ As Double
        データ１０９ = 設計諸元設計変数(108)
        Dim データ１１０ As Double
        データ１１０ = 設計諸元設計変数(109)
        Dim データ１１１ As Double
        データ１１１ = 設計諸元設計変数(110)
        データ２２ = 設計諸元設計変数(111)
        データ２３ = 設計諸元設計変数(112)
        Dim データ１１６ As Double
        データ１１６ = 設計諸元設計変数(113)
        Dim データ１１７ As Double
        データ１１７ = 設計諸元設計変数(115)
        Dim データ１１８ As Double
        データ１１８ = 設計諸元設計変数(116)
        Dim データ１１９ As Double
        データ１１９ = 設計諸元設計変数(117)
        Dim データ１２０ As Double
        データ１２０ = 設計諸元設計変数(118)
        Dim データ１２１ As Double
        データ１２１ = 設計諸元設計変数(119)
        Dim データ１２３ As Double
        データ１２３ = 設計諸元設計変数(120)
        Dim データ１２４ As Double
        データ１２４ = 設計諸元設計変数(121)
        Dim データ１２５ As Double
        データ１２５ = 設計諸元設計変数(122)
        Dim データ１２６ As Double
        データ１２６ = 設計諸元設計変数(123)
        Dim データ１２７ As Double
        データ１２７ = 設計諸元設計変数(124)
        Dim データ１２８ As Double
        データ１２８ = 設計諸元設計変数(125)
        Dim データ１２９ As Double
        データ１２９ = 設計諸元設計変数(126)
        Dim データ１３０ As Double
        データ１３０ = 設計諸元設計変数(127)
        Dim データ１３１ As Double
        データ１３１ = 設計諸元設計変数(128)
        Dim データ１３２ As Double
        データ１３２ = 設計諸元設計変数(129)
        Dim データ１３３ As Double
        データ１３３ = 設計諸元設計変数(130)
        Dim データ１３４ As Double
        データ１３４ = 設計諸元設計変数(131)
        Dim データ１３５ As Double
        データ１３５ = 設計諸元設計変数(132)
        Dim データ１４８ As Double
        データ１４８ = 設計諸元設計変数(123)
        Dim データ１３７ As Double
        データ１３７ = 設計諸元設計変数(134)
        Dim データ１３８ As Double
        データ１３８ = 設計諸元設計変数(135)
        Dim データ１３９ As Double
        データ１３９ = 設計諸元設計変数(136)
        Dim データ１４０ As Double
        データ１４０ = 設計諸元設計変数(137)
        Dim データ１４１ As Double
        データ１４１ = 設計諸元設計変数(138)
        Dim データ１４２ As Double
        データ１４２ = 設計諸元設計変数(139)
        Dim データ１４３ As Double
        データ１４３ = 設計諸元設計変数(140)
        Dim データ１４４ As Double
        データ１４４ = 設計諸元設計変数(141)
        Dim データ１４５ As Double
        データ１４５ = 設計諸元設計変数(142)
        Dim データ１４６ As Double
        データ１４６ = 設計諸元設計変数(143)
        Dim データ１４７ As Double
        データ１４７ = 設計諸元設計変数(144)
        データ１４８ = 設計諸元設計変数(145)
        データ１３７ = 設計諸元設計変数(146)
        データ１３８ = 設計諸元設計変数(147)
        Dim データ１５２ As Double
        データ１５２ = 設計諸元設計変数(148)
        Dim データ１５３ As Double
        データ１５３ = 設計諸元設計変数(149)
        データ１４７ = 設計諸元設計変数(150)
        データ１３４ = 設計諸元設計変数(151)
        データ１３５ = 設計諸元設計変数(152)
        データ１４３ = 設計諸元設計変数(153)
        Dim データ１５８ As Double
        データ１５８ = 設計諸元設計変数(154)
        Dim データ１５９ As Double
        データ１５９ = 設計諸元設計変数(155)
        データ１５９ = 設計諸元設計変数(156)
        データ１４３ = 設計諸元設計変数(157)
        データ１３８ = 設計諸元設計変数(158)
        データ１３８ = 設計諸元設計変数(159)
        データ１５２ = 設計諸元設計変数(160)
        データ１４３ = 設計諸元設計変数(161)
        データ１５８ = 設計諸元設計変数(162)
        Dim データ１９３ As Double
        データ１９３ = 設計諸元設計変数(204)
        Dim データ１９４ As Double
        データ１９４ = 設計諸元設計変数(205)
        Dim データ１９５ As Double
        データ１９５ = 設計諸元設計変数(206)
        データ７７ = 設計諸元設計変数(207)
        データ７０ = 設計諸元設計変数(208)
        データ７１ = 設計諸元設計変数(209)
        データ７２ = 設計諸元設計変数(210)
        Dim データ２１４ As Double
        データ２１４ = 設計諸元設計変数(211)
        Dim データ２１５ As Double
        データ２１５ = 設計諸元設計変数(212)
        Dim データ２１６ As Double
        データ２１６ = 設計諸元設計変数(213)
        Dim データ２１７ As Double
        データ２１７ = 設計諸元設計変数(214)
        Dim データ２１８ As Double
        データ２１８ = 設計諸元設計変数(215)
        Dim データ２１９ As Double
        データ２１９ = 設計諸元設計変数(216)
        データ２４ = 設計諸元設計変数(217)
        データ２５ = 設計諸元設計変数(218)
        Dim データ２２２ As Double
        データ２２２ = 設計諸元設計変数(219)
        Dim データ２２３ As Double
        データ２２３ = 設計諸元設計変数(220)
        Dim データ２２４ As Double
        データ２２４ = 設計諸元設計変数(221)
        Dim データ２２５ As Double
        データ２２５ = 設計諸元設計変数(222)
        Dim データ２２６ As Double
        データ２２６ = 設計諸元設計変数(223)
        Dim データ２２７ As Double
        データ２２７ = 設計諸元設計変数(224)
        Dim データ２２８ As Double
        データ２２８ = 設計諸元設計変数(225)
        Dim データ２２９ As Double
        データ２２９ = 設計諸元設計変数(226)
        Dim データ２３０ As Double
        データ２３０ = 設計諸元設計変数(227)
        Dim データ２３１ As Double
        データ２３１ = 設計諸元設計変数(228)
        Dim データ２３２ As Double
        データ２３２ = 設計諸元設計変数(229)
        Dim データ２３３ As Double
        データ２３３ = 設計諸元設計変数(230)
        Dim データ２３４ As Double
        データ２３４ = 設計諸元設計変数(231)
        Dim データ２３５ As Double
        データ２３５ = 設計諸元設計変数(232)
        Dim データ２３６ As Double
        データ２３６ = 設計諸元設計変数(233)
        Dim データ２３７ As Double
        データ２３７ = 設計諸元設計変数(234)
        Dim データ２３８ As Double
        データ２３８ = 設計諸元設計変数(235)
        Dim データ２３９ As Double
        データ２３９ = 設計諸元設計変数(236)
        Dim データ２４０ As Double
        データ２４０ = 設計諸元設計変数(237)
        Dim データ２４１ As Double
        データ２４１ = 設計諸元設計変数(238)
        Dim データ２４２ As Double
        データ２４２ = 設計諸元設計変数(239)
        Dim データ２４３ As Double
        データ２４３ = 設計諸元設計変数(240)
        Dim データ２４４ As Double
        データ２４４ = 設計諸元設計変数(241)
        Dim データ２４５ As Double
        データ２４５ = 設計諸元設計変数(242)
        Dim データ２４６ As Double
        データ２４６ = 設計諸元設計変数(243)
        Dim データ２４７ As Double
        データ２４７ = 設計諸元設計変数(244)
        Dim データ２４８ As Double
        データ２４８ = 設計諸元設計変数(245)
        Dim データ２４９ As Double
        データ２４９ = 設計諸元設計変数(246)
        Dim データ２５０ As Double
        データ２５０ = 設計諸元設計変数(247)
        Dim データ２５１ As Double
        データ２５１ = 設計諸元設計変数(248)
        Dim データ２５２ As Double
        データ２５２ = 設計諸元設計変数(249)
        Dim データ２５３ As Double
        データ２５３ = 設計諸元設計変数(250)
        データ２４２ = 設計諸元設計変数(251)
        データ２４３ = 設計諸元設計変数(252)
        データ２４４ = 設計諸元設計変数(253)
        Dim データ２５７ As Double
        データ２５７ = 設計諸元設計変数(254)
        Dim データ２５８ As Double
        データ２５８ = 設計諸元設計変数(255)
        データ２５３ = 設計諸元設計変数(256)
        データ２４０ = 設計諸元設計変数(257)
        データ２４１ = 設計諸元設計変数(258)
        データ２４９ = 設計諸元設計変数(259)
        Dim データ２６３ As Double
        データ２６３ = 設計諸元設計変数(260)
        Dim データ２６４ As Double
        データ２６４ = 設計諸元設計変数(261)
        データ２６４ = 設計諸元設計変数(262)
        データ２４９ = 設計諸元設計変数(263)
        データ２４４ = 設計諸元設計変数(264)
        データ２４４ = 設計諸元設計変数(265)
        データ２５７ = 設計諸元設計変数(266)
        データ２４９ = 設計諸元設計変数(267)
        データ２６３ = 設計諸元設計変数(268)

        Dim オフセット角１ As Double = -System.Math.Atan(データ５７ / データ５６)
        Dim データ１９６ As Double = オフセット角１
        Dim データ１３６ As Double = (データ２００ + データ２０１ / System.Math.Tan(オフセット角１)) * System.Math.Sin(オフセット角１)
        Dim データ１８９ As Double = System.Math.Atan(データ５８ / System.Math.Sqrt(-データ５８ * データ５８ + 1))
        Dim データ１１４ As Double = データ１８９
        Dim データ９９ As Double = 円周率 / 2 - オフセット角１
        Dim データ１７８ As Double
        ' データ２３ is overwritten from index 112 before this line, so データ９２ here again subtracts the
        ' index-112 value.
        Dim データ９２ As Double = データ２００ - データ２３
        Dim データ１９２ As Double = データ２００ * System.Math.Cos(データ９９) * System.Math.Cos(データ９９)
        データ１７８ = データ１９２ / データ９２
        Dim データ１８２ As Double = (データ１９２ - データ９２) / データ１１５
        ' The restore comes before the second BuildGearParameters call, keeping the same ordering
        ' as 歯面諸元. The first call may run with RadioButton42 forced, and the second runs with the
        ' entry selection back.
        If ステップＡ = 1 Then
            設定表示設定.Instance.RadioButton34.Checked = True
        End If
        If ステップＢ = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        データ９９ = System.Math.Atan(System.Math.Tan(データ２) / System.Math.Cos(データ１８６))
        ' Only indices 17 to 19 are taken from this call, and they reach results 2, 5 and 6.
        Dim 設計諸元設計変数Ｂ(300) As Double
        設計諸元設計変数Ｂ = 設計諸元設計.Instance.BuildGearParameters()
        データ２００ = 設計諸元設計変数Ｂ(17)
        データ２０１ = 設計諸元設計変数Ｂ(18)
        データ２０２ = 設計諸元設計変数Ｂ(19)
        データ９９ = System.Math.Acos(データ１３６ / データ２００)
        データ２ = System.Math.Atan(System.Math.Tan(データ９９) * System.Math.Cos(データ６２))
        オフセット角１ = 円周率 / 2 - データ９９

        Dim データ１８１ As Double = データ２００ * System.Math.Cos(オフセット角１) - データ２０１ * System.Math.Sin(オフセット角１)
        Dim データ１４９ As Double = データ２０２
        ' The layout is identical to 歯面諸元's array, so a caller reads the same slot for the same
        ' quantity whichever function it calls.
        Dim 三次元データ(15) As Double
        三次元データ(1) = データ１７８
        三次元データ(2) = オフセット角１
        三次元データ(3) = データ１３６
        三次元データ(4) = データ１８９
        三次元データ(5) = データ１８１
        三次元データ(6) = データ１４９
        三次元データ(7) = データ１９２
        三次元データ(8) = データ１８２
        Return 三次元データ
    End Function
#End Region
End Class
