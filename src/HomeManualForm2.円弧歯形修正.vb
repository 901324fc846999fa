' Fills a shared help panel with one illustrated explanation page for each button, covering gear
' tooth profile modification, both straight and arc-shaped. Every Click handler follows the same
' two-step order. It first rebuilds the text of TextBox7 line by line with fixed Japanese prose.
' It then loads one PNG from a folder below the application path and passes it to SetPageImage for
' PictureBox8. All handlers share the TextBox7 and PictureBox8 that HomeManualForm2.Instance
' returns, so each click fully replaces the page the previous click left there.
Option Explicit On

Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    '★ジャンプ直線歯形修正－諸評価値
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        ' Holds the full image path, built by string concatenation onto the result of
        ' GetExeAppPath just before loading.
        Dim FilePath_01 As String
        ' Receives the Image that Image.FromFile creates; it stays local, so after the call to
        ' SetPageImage this method keeps no reference to it.
        Dim MLImage As System.Drawing.Image


        ' テキストボックスを空にします。
        HomeManualForm2.Instance.TextBox7.Text = vbCrLf

        ' Each += rebuilds the whole Text string, so the statement order is the display order. The
        ' text is CRLF, CRLF, then the heading, so the heading shows on the third line under two
        ' empty lines.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　【直線歯形修正－諸評価値】"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－諸評価値－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Continuation lines are indented with full-width spaces, so wrapped text lines up under
        ' the text after the 【□】 bullet. Keep that padding when editing any sentence.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】接触点での評価値として角速度比，すべり率，相対曲率等を図示"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Points the reader at figure example 1 of the straight-modification contact-path page, so
        ' this text and the image loaded below must describe the same case.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】以下では，「歯形・接触点軌跡」の図例１の場合の諸評価値につい"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　て説明します．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－接触点－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】ここでは図示しないが，他の評価値の比較参考値として表示します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】内容的には，歯形・接触点軌跡で示した接触点軌跡と同じです．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－角速度比－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Contrasts the constant angular velocity ratio without error against the change at the
        ' contact hand-over with error. That is why the torque variation is mentioned next.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】誤差無の場合角速度比は一定ですが，誤差有の場合は接触点の"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　移行時の角速度比が変化します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これによりトルク変動が発生します．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－すべり率－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】接触点の移行時のすべり率は変化します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Explains that at the hand-over one sliding ratio goes to infinity and the other equals
        ' one. The next two bullets give the reason: the tooth-tip corner stays in contact.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】移行時には，べり率１が無限大，他方が１となります．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これは，歯形上の歯先の角が継続して接触するためです．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】すなわち，歯車１速度方向と接触点軌跡線方向が一致し，すべり率"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　１が無限大となるためです．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－相対曲率－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】接触点の移行時の相対曲率は無限大となります．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これは、歯形１上の角点の曲率が無限大となるため，相対曲率も無"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　限大となるためです．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－損傷と騒音－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】広角あたりや角あたり領域領域では，角速度比は変化し，すべり率"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　１は無限大となり，相対曲率は無限大となります．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Links infinite relative curvature to infinite contact stress. This is the main argument
        ' that the closing ★ bullet builds on.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】相対曲率が無限大と言うことは接触点での応力が無限大となること"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　を意味します．実際には角部の変形を考慮した歯あたりによる応力"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　で考えるが，それでも大きな値となります．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】また，角あたりの相手歯面は逆方向のすべりで２回接触します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これらは歯面に傷、摩耗、削り粉、グリース切れ等を発生させ大きな"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　損傷を与える要因となると共に騒音の大きな要因となることを示し"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　ます．なお、角あたり接触点のすべり方向により摩耗の程度に差が"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　あるように見えるが、すべり方向は回転方向により異なります．"


        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】広角あたりと角あたりの歯面の損傷や騒音への影響は，角の角度が"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　大きく接線に近い広角あたりの方が小さいと考えられます．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' The ★ marker flags the page's conclusion: modify the profile so that the contact
        ' hand-over ends before edge contact begins.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【★】以上の点からは，歯面の損傷や騒音の発生を低減する為には，接触"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　点の移行が角あたりの前の段階で終了するように歯形修正すること"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　が重要となります．"

        ' The final bare vbCrLf leaves one empty line after the last paragraph before the image is
        ' loaded.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf

        'シェイプファイル名指定
        FilePath_01 = GetExeAppPath() + "\System\画像\歯形修正\直線歯形諸評価値.png"
        ' Image.FromFile throws FileNotFoundException if the PNG is missing and
        ' OutOfMemoryException if the file is not a valid image. Nothing catches either one, so it
        ' leaves the Click handler after the text above has already changed.
        MLImage = Image.FromFile(FilePath_01)
        ' The freshly loaded image goes to the same PictureBox8 that every page on this form uses,
        ' replacing whatever the last clicked page showed.
        SetPageImage(HomeManualForm2.Instance.PictureBox8, MLImage)

    End Sub

    '特殊円弧歯形修正

    Private Sub Button30_Click_1(sender As Object, e As EventArgs) Handles Button30.Click

        ' Plays the same role as in the other handlers: it holds the path to the special arc
        ' modification figure.
        Dim FilePath_01 As String
        Dim MLImage As System.Drawing.Image


        ' テキストボックスを空にします。
        HomeManualForm2.Instance.TextBox7.Text = vbCrLf

        ' Rebuilds the page from scratch, because the assignment just above discarded whatever
        ' text an earlier button left in TextBox7.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　【特殊円弧歯形修正】"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－特殊円弧歯形－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】歯形および会線は設計基準点を通り歯車１軸に垂直な平面上の歯"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　形および会線を標準とします．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' States that the special arc profile is fixed by two inputs: the start-position
        ' coefficient and the arc-radius coefficient. The two sections that follow each give the
        ' formula for one of them.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】特殊円弧歯形は，歯形修正始点位置および円弧半径係数により指"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　定します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－歯形修正始点位置－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Introduces the start point Ｑic on the involute. Later bullets place it tip-side of the
        ' circle through the tooth center, and root-side of where straight modification would
        ' start.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】インボリュート歯形上に修正歯形の始点Ｑicを定めます．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】修正歯形の始点Ｑicを歯の中心（ラック中心，転位零の場合はピッ"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　チ点）を通り歯車１軸を中心とする円より歯先側に定めます．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】直線歯形修正の場合に比べ始点を歯底側に設定します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】歯形修正始点位置は歯形と歯形修正始点位置を半径とする円の交"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　点で表現します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】歯形修正始点位置半径は下記の式に従います．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Worked example of the displayed formula: with a tip circle radius of 52, a position
        ' coefficient of 0.5 and a normal module of 2, the start-point radius is 52 − 0.5×2 = 51.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　■半径 =　歯先円半径－位置係数＊歯直角モジュール"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－歯形円弧の曲率中心－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】修正歯形の始点Ｑicでの歯形法線をNicそして法線と基礎円の接点"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　をＱｂとします．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Puts the curvature center Oc on the normal Nic between Ｑic and the base-circle tangent
        ' point Ｑb. On an involute, the distance from Ｑic to Ｑb is the profile's own radius of
        ' curvature at Ｑic.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】修正曲線の始点Ｑicにおける円弧曲率の曲率中心Ocを歯形法線"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　Nic上であり，かつ始点Ｑicと交点Ｑｂの間に定めます．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これにより，修正歯形はインボリュート歯形に内接する曲線となりま"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　す．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】Ocを歯形法線Nic上以外に定めた場合は，直線歯形修正の場合と"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　同様に修正曲線の起点Ｑicに広角が生じます．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Gives the other bound: an Oc beyond Ｑb fails to absorb pitch error. Together with the
        ' previous bullet, this confines Oc to the segment from Ｑic to Ｑb on Nic.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】また，OcをＱｂの外側に定めた場合は，ピッチ誤差を吸収できませ"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　ん．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－円弧半径係数－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】円弧半径係数は下記の式に従います．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Because Oc must lie between Ｑic and Ｑb, a coefficient below 1 keeps it there. For
        ' example, 0.6 × an involute curvature radius of 10 gives an arc radius of 6, while a
        ' coefficient above 1 would put Oc past Ｑb.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　■円弧半径 =円弧半径係数＊インボリュート歯形曲率半径"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】インボリュート歯形曲率半径は歯形修正始点位置での曲率半径で"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　す．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】この円弧は歯形修正始点位置で歯形に接します．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf

        'シェイプファイル名指定
        FilePath_01 = GetExeAppPath() + "\System\画像\歯形修正\円弧歯形修正.png"
        ' Loads the arc modification figure; the file name must match the PNG in the
        ' System\画像\歯形修正 folder beside the executable.
        MLImage = Image.FromFile(FilePath_01)
        ' As in the other handlers, the text is filled in before this call, so a failed image load
        ' still leaves the new text showing.
        SetPageImage(HomeManualForm2.Instance.PictureBox8, MLImage)

    End Sub
    '円弧歯形修正－角あたり防止歯形

    Private Sub Button31_Click_1(sender As Object, e As EventArgs) Handles Button31.Click

        ' Holds the path to the edge-contact prevention figure.
        Dim FilePath_01 As String
        Dim MLImage As System.Drawing.Image


        ' テキストボックスを空にします。
        HomeManualForm2.Instance.TextBox7.Text = vbCrLf

        ' Describes the prevention method: an involute whose tip side is modified with the special
        ' arc. Its design variables are chosen so that the pitch-error gap is zero at the modified
        ' contact points other than the tip.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　【円弧歯形修正－角あたり防止歯形】"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－角あたり防止歯形－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】角あたり防止の方法は，歯形を歯先側が特殊円弧歯形に歯形修"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　正されたインボリュート歯形とすることです．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】また，設計変数を，歯先を除く修正歯形上の接触点で，ピッチ誤差"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　による隙間を零とするように定めることです．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' The ★ bullet says these variables are found by repeated design and evaluation rather
        ' than computed directly.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【★】これは設計評価を繰り返す，カットアンドトライにより求めます．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－副作用防止－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】歯先のショート，先細り等の副作用を防止するため，修正歯面の曲"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　率の大きさは必要最小限とします．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－ピッチ誤差の符号対応－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Explains why the modification is applied to both gear 1 and gear 2: so that noise is
        ' reduced whichever sign the pitch error has.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】ピッチ誤差の符号にかかわらず低騒音化を計るために，歯形修正"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　は歯車１，２の両方に加えます．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf

        'シェイプファイル名指定
        FilePath_01 = GetExeAppPath() + "\System\画像\歯形修正\角あたり防止.png"
        ' Loads the edge-contact prevention figure that matches the text above.
        MLImage = Image.FromFile(FilePath_01)
        SetPageImage(HomeManualForm2.Instance.PictureBox8, MLImage)


    End Sub
    '円弧歯形修正－歯形・接触点軌跡

    Private Sub Button28_Click_1(sender As Object, e As EventArgs) Handles Button28.Click

        ' Holds the path to the simulated profile and contact-path figure for the arc-modified
        ' involute.
        Dim FilePath_01 As String
        Dim MLImage As System.Drawing.Image


        ' テキストボックスを空にします。
        HomeManualForm2.Instance.TextBox7.Text = vbCrLf

        ' Short page: it only captions the figure, noting the hand-over from contact pair n to
        ' pair m and the absence of wide-angle or edge contact.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　【円弧歯形修正－歯形・接触点軌跡】"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－歯形・接触点軌跡－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】図は角あたり防止を実施した円弧歯形修正インボリュート歯形の歯"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　形・接触点軌跡のシミュレーション図です．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' The n-group and m-group labels refer to markings inside the loaded PNG, so edits here
        ' must stay consistent with that image.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】n組の接触①からm組の接触②へ移行します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】図には，歯面の損傷や騒音の原因となる広角あたりや角あたりは認"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　められません．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf

        'シェイプファイル名指定
        FilePath_01 = GetExeAppPath() + "\System\画像\歯形修正\円弧歯形軌跡.png"
        ' Same loading rule as the other pages: a missing or unreadable PNG raises an exception
        ' out of this handler after TextBox7 has been rewritten.
        MLImage = Image.FromFile(FilePath_01)
        ' SetPageImage disposes the previous image. Each click loads a new copy from disk.
        SetPageImage(HomeManualForm2.Instance.PictureBox8, MLImage)


    End Sub
    '円弧歯形修正－諸評価値

    Private Sub Button29_Click_1(sender As Object, e As EventArgs) Handles Button29.Click

        ' Holds the path to the evaluation-values figure for the arc modification case.
        Dim FilePath_01 As String
        Dim MLImage As System.Drawing.Image

        ' テキストボックスを空にします。
        HomeManualForm2.Instance.TextBox7.Text = vbCrLf

        ' Mirrors the straight-modification evaluation page section by section. Comparing the two
        ' shows what the arc modification changes: the angular velocity ratio changes smoothly,
        ' and the relative curvature stays finite.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　【円弧歯形修正－諸評価値】"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－諸評価値－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】接触点での評価値として角速度比，すべり率，相対曲率等を図示"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Unlike the straight case, this page refers to the arc-modification contact-path figure,
        ' which is Button28's page, rather than to a numbered figure example.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】諸評価値は「歯形・接触点軌跡」の図の場合の諸評価値です．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－接触点－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】ここでは図示しないが，他の評価値の比較参考値として表示します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】内容的には，歯形・接触点軌跡で示した接触点軌跡と同じです．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－角速度比－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】接触点の移行時の角速度比がなだらかに変化します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これによりトルク変動が発生します．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－すべり率－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】接触点の移行時のすべり率は変化します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' Describes a point where sliding ratio 1 equals one and sliding ratio 2 is infinite. The
        ' following bullets explain that the normal there passes through the gear 2 axis, and that
        ' this point is not a boundary of interference.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】すべり率１が1の接触点ではすべり率２が無限を示します．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これは，この接触点で接触点軌跡線に垂直な法線が歯車２軸を通"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　るためです．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】なお，このすべり率２無限の現象は特殊で，図からもわかるように，"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　干渉や無接触領域との境界となりません．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】これは相対曲率で無限大となって符号を変えることもなく，接触点軌"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　跡線が途切れることもないためです．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】この接触点を避けるには，角あたりを回避した方法と同様に，歯形修"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　正曲線の始点Ｑicや曲率中心Oc等を最適化することにより可能で"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　す．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－相対曲率－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        ' This single bullet is the key contrast with the straight case, where the relative
        ' curvature at the hand-over was stated to be infinite.
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】接触点の移行時の相対曲率は無限大となりません．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　－損傷と騒音－"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】円弧修正歯形を有する場合、角あたりや広角あたりが発生しません．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】相対曲率無限大となり歯形の接触点での応力が無限大となることも"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　ありません．"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　【□】従って，これらに起因する騒音や摩耗が回避でき，歯面に傷，摩耗，"
        HomeManualForm2.Instance.TextBox7.Text += vbCrLf + "　　　　　　　削り粉，油切れ等を発生させて大きな損傷を与えることはありません．"

        HomeManualForm2.Instance.TextBox7.Text += vbCrLf
        'シェイプファイル名指定
        FilePath_01 = GetExeAppPath() + "\System\画像\歯形修正\円弧歯形諸評価値.png"
        ' Loads the arc evaluation-values figure; the text above describes this image.
        MLImage = Image.FromFile(FilePath_01)
        ' This page's image replaces the previous page's image in PictureBox8.
        SetPageImage(HomeManualForm2.Instance.PictureBox8, MLImage)


    End Sub
End Class
