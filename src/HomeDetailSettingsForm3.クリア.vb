' Clears the detail-settings inputs when Button20 is clicked, then shows the form reached through
' Instance. Every local String in the handler is declared with no initializer, so each one holds
' Nothing. These Nothing values are written into the Text of text boxes on Instance and on
' 解析強度.Instance, and they also drive the Checked state of the matching check boxes on both forms.
' The handler reads no saved settings and no user input. Each control ends up blank or unchecked
' no matter what it held before. The method writes straight into the other form's controls, so
' that form must already exist through its Instance member when the button is clicked.
Partial Public Class HomeDetailSettingsForm3
    Inherits Form

    ''' <summary>
    ''' The handler works in three passes with no branching on input. First it sets the check boxes
    ''' on both forms from flag variables, then it sets the text boxes on both forms from value
    ''' variables, and finally it shows Instance and brings it to the front. Because every source
    ''' variable is Nothing, the order of the assignments does not change the result. It would only
    ''' start to matter if some of these variables were later given real values.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' None of these locals is ever assigned in the method, so all of them stay Nothing.
        ' Several are never read at all. Which variable feeds which control is the only link
        ' between the two forms' boxes. Two boxes that read the same variable would receive the
        ' same value if that variable were ever filled in.
        Dim a, b, c, d, f, g, h, i, j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z,
            aa, ab, ac, ad, ae, af, ag, ah, ai, aj, ak, al, am, an, ao, ap, aq, ar, [as], at, au, av, aw, ax, ay, az,
            ba, bb, bc, bd, be, bf, bg, bh, bi, bj, bk, bl, bm, bn, bo, bp, bq, br, bs, bt, bu, bv, bw, bx, by, bz,
            ca, cb, cc, cd, ce, cf, cg, ch, ci, cj, ck, cl, cm, cn, co, cp, cq, cr, cs, ct, cu, cv, cw, cx, cy, cz,
            da, db, dc, dd, de, df, dg, dh, di, dj, dk, dl, dm, dn, [do], dp, dq, dr, ds, dt, du, dv, dw, dx, dy, dz,
            ea, eb, ec, ed, ee, ef, eg, eh, ei, ej, ek, el, em, en, eo, ep, eq, er, es, et, eu, ev, ew, ex, ey, ez,
            fa, fb, fc, fd, fe, ff, fg, fh, fi, fj, fk, fl, fm, fn, fo, fp, fq, fr, fs, ft, fu, fv, fw, fx, fy, fz,
            ga, gb, gc, gd, ge, gf, gg, gh, gi, gj, gk, gl, gm, gn, go, gp, gq, gr, gs, gt, gu, gv, gw, gx, gy, gz,
            ha, hb, hc, hd, he, hf, hg, hh, hi, hj, hk, hl, hm, hn, ho, hp As String
        ' In Windows Forms, setting Text to Nothing leaves the box empty. That is how every
        ' text-box line in this handler clears its control.
        Instance.TextBox196.Text = hp
        Instance.TextBox188.Text = ho
        ' Visual Basic requires a local to be declared before it is used. These later Dim
        ' statements therefore sit just ahead of their first use. Moving an assignment above its
        ' Dim line would stop the file from compiling.
        Dim hq, hr, hs, ht, hu, hv, hw, hx, hy, hz, ia, ib, ic, id, ie, [if], ig, ih, ii, ij, ik, il, im, [in], io As String
        Instance.TextBox180.Text = io
        Dim ip As String
        Instance.TextBox181.Text = ip
        ' Declaration order and assignment order differ here. For example, [is] and it are written
        ' first, while iq and ir are only written a few lines further down. This does not matter,
        ' because they are all Nothing.
        Dim iq, ir, [is] As String
        Instance.TextBox139.Text = [is]
        Dim it As String
        Instance.TextBox138.Text = it
        Dim iu, iv, iw As String
        Instance.TextBox184.Text = iw
        Dim ix As String
        Instance.TextBox183.Text = ix
        ' These four boxes read variables that were declared together with the ones above. They
        ' are split off only by the order of the assignment lines.
        Instance.TextBox182.Text = iq
        Instance.TextBox179.Text = ir
        Instance.TextBox142.Text = iu
        Instance.TextBox147.Text = iv
        ' Comparing a String with the Integer 1 relies on late conversion with Option Strict off:
        ' the string is converted to a number before the comparison. Worked case: hq is Nothing,
        ' which converts to 0, so 0 = 1 is False and the Else branch unchecks CheckBox8. Only a
        ' string that converts to 1, such as "1", would take the True branch.
        If hq = 1 Then
            Instance.CheckBox8.Checked = True
        Else
            Instance.CheckBox8.Checked = False
        End If
        ' Each If/Else pair sets Checked from a single flag variable. The pairs on this form are:
        ' hq to CheckBox8, av to 5, ao to 9, aq to 1, hr to 11, aw to 6, ap to 10, [as] to 2, au
        ' to 3, ar to 4, and at to 7.
        If av = 1 Then
            Instance.CheckBox5.Checked = True
        Else
            Instance.CheckBox5.Checked = False
        End If
        If ao = 1 Then
            Instance.CheckBox9.Checked = True
        Else
            Instance.CheckBox9.Checked = False
        End If
        If aq = 1 Then
            Instance.CheckBox1.Checked = True
        Else
            Instance.CheckBox1.Checked = False
        End If
        If hr = 1 Then
            Instance.CheckBox11.Checked = True
        Else
            Instance.CheckBox11.Checked = False
        End If
        If aw = 1 Then
            Instance.CheckBox6.Checked = True
        Else
            Instance.CheckBox6.Checked = False
        End If
        If ap = 1 Then
            Instance.CheckBox10.Checked = True
        Else
            Instance.CheckBox10.Checked = False
        End If
        If [as] = 1 Then
            Instance.CheckBox2.Checked = True
        Else
            Instance.CheckBox2.Checked = False
        End If
        If au = 1 Then
            Instance.CheckBox3.Checked = True
        Else
            Instance.CheckBox3.Checked = False
        End If
        If ar = 1 Then
            Instance.CheckBox4.Checked = True
        Else
            Instance.CheckBox4.Checked = False
        End If
        If at = 1 Then
            Instance.CheckBox7.Checked = True
        Else
            Instance.CheckBox7.Checked = False
        End If
        ' The same eleven flags are applied to 解析強度.Instance with the same box numbers, so each
        ' pair of same-numbered boxes on the two forms gets the same state. Only the order of the
        ' blocks differs. Editing a pairing on one form without the other would let the two forms
        ' disagree.
        If hq = 1 Then
            解析強度.Instance.CheckBox8.Checked = True
        Else
            解析強度.Instance.CheckBox8.Checked = False
        End If
        If av = 1 Then
            解析強度.Instance.CheckBox5.Checked = True
        Else
            解析強度.Instance.CheckBox5.Checked = False
        End If
        If ao = 1 Then
            解析強度.Instance.CheckBox9.Checked = True
        Else
            解析強度.Instance.CheckBox9.Checked = False
        End If
        If ar = 1 Then
            解析強度.Instance.CheckBox4.Checked = True
        Else
            解析強度.Instance.CheckBox4.Checked = False
        End If
        If aq = 1 Then
            解析強度.Instance.CheckBox1.Checked = True
        Else
            解析強度.Instance.CheckBox1.Checked = False
        End If
        If hr = 1 Then
            解析強度.Instance.CheckBox11.Checked = True
        Else
            解析強度.Instance.CheckBox11.Checked = False
        End If
        If aw = 1 Then
            解析強度.Instance.CheckBox6.Checked = True
        Else
            解析強度.Instance.CheckBox6.Checked = False
        End If
        If ap = 1 Then
            解析強度.Instance.CheckBox10.Checked = True
        Else
            解析強度.Instance.CheckBox10.Checked = False
        End If
        If at = 1 Then
            解析強度.Instance.CheckBox7.Checked = True
        Else
            解析強度.Instance.CheckBox7.Checked = False
        End If
        If [as] = 1 Then
            解析強度.Instance.CheckBox2.Checked = True
        Else
            解析強度.Instance.CheckBox2.Checked = False
        End If
        If au = 1 Then
            解析強度.Instance.CheckBox3.Checked = True
        Else
            解析強度.Instance.CheckBox3.Checked = False
        End If
        ' From here on, Instance text boxes are blanked one at a time. The box numbers follow no
        ' sequence, so each line has to be matched to its control by name.
        Instance.TextBox152.Text = dr
        Instance.TextBox151.Text = dq
        Instance.TextBox50.Text = dp
        ' TextBox82 is written here from af and again a few lines later from aa. The later write
        ' is the one that stays. With both variables Nothing, the box ends empty either way.
        Instance.TextBox82.Text = af
        Instance.TextBox48.Text = r
        Instance.TextBox157.Text = dt
        Instance.TextBox41.Text = ds
        Instance.TextBox30.Text = cw
        Instance.TextBox158.Text = cv
        Instance.TextBox159.Text = dg
        Instance.TextBox24.Text = hs
        Instance.TextBox23.Text = ht
        Instance.TextBox149.Text = hm
        Instance.TextBox148.Text = hn
        Instance.TextBox29.Text = dx
        Instance.TextBox55.Text = dw
        ' This second write to TextBox82 overrides the one from af above.
        Instance.TextBox82.Text = aa
        Instance.TextBox57.Text = i
        Instance.TextBox67.Text = l
        Instance.TextBox56.Text = a
        Instance.TextBox58.Text = eo
        Instance.TextBox32.Text = ep
        Instance.TextBox260.Text = am
        Instance.TextBox246.Text = an
        Instance.TextBox171.Text = fo
        Instance.TextBox136.Text = fp
        Instance.TextBox45.Text = bz
        Instance.TextBox140.Text = fm
        Instance.TextBox143.Text = fn
        Instance.TextBox217.Text = dy
        Instance.TextBox155.Text = dz
        Instance.TextBox137.Text = fv
        ' iy is declared immediately before its only use, following the declare-before-use rule
        ' noted earlier.
        Dim iy As String
        Instance.TextBox150.Text = iy
        Instance.TextBox86.Text = j
        Instance.TextBox100.Text = m
        Instance.TextBox42.Text = b
        Instance.TextBox43.Text = c
        Instance.TextBox92.Text = g
        Instance.TextBox98.Text = h
        Instance.TextBox31.Text = fq
        Instance.TextBox34.Text = fr
        Instance.TextBox109.Text = fs
        Instance.TextBox129.Text = ft
        Instance.TextBox35.Text = o
        ' iz through jh are declared together here but first used at different points: jh here, ja
        ' and iz on Instance further down, and jb through jg mostly on 解析強度.Instance.
        Dim iz, ja, jb, jc, jd, je, jf, jg, jh As String
        Instance.TextBox70.Text = jh
        Instance.TextBox47.Text = k
        Instance.TextBox44.Text = n
        Instance.TextBox131.Text = fu
        Instance.TextBox169.Text = ca
        Instance.TextBox28.Text = fc
        Instance.TextBox10.Text = fd
        Instance.TextBox68.Text = fw
        Instance.TextBox78.Text = fx
        Instance.TextBox141.Text = ag
        Instance.TextBox144.Text = ai
        Instance.TextBox145.Text = ak
        Instance.TextBox146.Text = al
        Instance.TextBox52.Text = hk
        Instance.TextBox64.Text = hl
        Instance.TextBox46.Text = ea
        Instance.TextBox62.Text = eb
        Instance.TextBox134.Text = bf
        Instance.TextBox135.Text = bg
        Instance.TextBox153.Text = ah
        Instance.TextBox156.Text = aj
        Instance.TextBox61.Text = bp
        Instance.TextBox27.Text = bq
        解析強度.Instance.TextBox40.Text = ch
        解析強度.Instance.TextBox38.Text = cl
        解析強度.Instance.TextBox42.Text = ac
        解析強度.Instance.TextBox41.Text = t
        解析強度.Instance.TextBox39.Text = v
        解析強度.Instance.TextBox95.Text = ia
        解析強度.Instance.TextBox97.Text = ie
        解析強度.Instance.TextBox35.Text = cp
        解析強度.Instance.TextBox33.Text = ct
        解析強度.Instance.TextBox37.Text = ae
        解析強度.Instance.TextBox36.Text = x
        解析強度.Instance.TextBox34.Text = z
        解析強度.Instance.TextBox96.Text = ii
        解析強度.Instance.TextBox98.Text = im
        解析強度.Instance.TextBox10.Text = cf
        解析強度.Instance.TextBox16.Text = cj
        解析強度.Instance.TextBox12.Text = ab
        解析強度.Instance.TextBox11.Text = s
        解析強度.Instance.TextBox17.Text = u
        解析強度.Instance.TextBox120.Text = hy
        解析強度.Instance.TextBox122.Text = ic
        解析強度.Instance.TextBox13.Text = cn
        解析強度.Instance.TextBox24.Text = cr
        解析強度.Instance.TextBox15.Text = ad
        解析強度.Instance.TextBox14.Text = w
        解析強度.Instance.TextBox25.Text = y
        解析強度.Instance.TextBox121.Text = ig
        解析強度.Instance.TextBox123.Text = ik
        ' The 解析強度 block just above reuses variables that appear again in later blocks. For
        ' example, ch goes to TextBox40, 43, 51 and 55 on that form, and cf goes to TextBox10, 80,
        ' 1 and 5. Boxes that share a variable always receive the same value.
        Instance.TextBox51.Text = fy
        Instance.TextBox218.Text = fz
        Instance.TextBox154.Text = ja
        ' ea and eb already filled TextBox46 and TextBox62 above. Here they feed TextBox63 and
        ' TextBox216 as well, so all four boxes take the same two values.
        Instance.TextBox63.Text = ea
        Instance.TextBox216.Text = eb
        Instance.TextBox65.Text = em
        Instance.TextBox215.Text = en
        Instance.TextBox162.Text = bt
        Instance.TextBox204.Text = bu
        ' ax, ay, az, ba, bb and bc are also written to several other Instance boxes further down.
        ' For example, ax goes to TextBox205, 243, 7 and 16. The boxes in each such group are set
        ' to one shared value.
        Instance.TextBox205.Text = ax
        Instance.TextBox203.Text = ay
        Instance.TextBox208.Text = bb
        Instance.TextBox132.Text = bc
        Instance.TextBox210.Text = az
        Instance.TextBox66.Text = ba
        解析強度.Instance.TextBox43.Text = ch
        解析強度.Instance.TextBox45.Text = cl
        解析強度.Instance.TextBox76.Text = gf
        解析強度.Instance.TextBox132.Text = gh
        解析強度.Instance.TextBox69.Text = gb
        解析強度.Instance.TextBox71.Text = gd
        解析強度.Instance.TextBox101.Text = ia
        解析強度.Instance.TextBox103.Text = ie
        解析強度.Instance.TextBox80.Text = cf
        解析強度.Instance.TextBox79.Text = cj
        解析強度.Instance.TextBox81.Text = ge
        解析強度.Instance.TextBox131.Text = gg
        解析強度.Instance.TextBox82.Text = ga
        解析強度.Instance.TextBox78.Text = gc
        解析強度.Instance.TextBox154.Text = jb
        解析強度.Instance.TextBox117.Text = hy
        解析強度.Instance.TextBox124.Text = ic
        ' This Instance group mixes new variables (gs, gt, iz, p, q) with repeats of ax through bc
        ' from the group above.
        Instance.TextBox172.Text = gs
        Instance.TextBox173.Text = gt
        Instance.TextBox198.Text = iz
        Instance.TextBox245.Text = p
        Instance.TextBox231.Text = q
        Instance.TextBox243.Text = ax
        Instance.TextBox232.Text = ay
        Instance.TextBox262.Text = bb
        Instance.TextBox244.Text = bc
        Instance.TextBox230.Text = az
        Instance.TextBox258.Text = ba
        解析強度.Instance.TextBox44.Text = cp
        解析強度.Instance.TextBox46.Text = ct
        解析強度.Instance.TextBox75.Text = hj
        解析強度.Instance.TextBox70.Text = gv
        解析強度.Instance.TextBox72.Text = gx
        解析強度.Instance.TextBox102.Text = ii
        解析強度.Instance.TextBox104.Text = im
        解析強度.Instance.TextBox90.Text = cn
        解析強度.Instance.TextBox89.Text = cr
        解析強度.Instance.TextBox91.Text = he
        解析強度.Instance.TextBox92.Text = gu
        解析強度.Instance.TextBox88.Text = gw
        解析強度.Instance.TextBox198.Text = jg
        解析強度.Instance.TextBox118.Text = ig
        解析強度.Instance.TextBox126.Text = ik
        ' Only cx and cy are written on Instance here. The rest of this stretch goes to
        ' 解析強度.Instance, whose variables (cc, ce, de and so on) appear nowhere else in the
        ' handler.
        Instance.TextBox178.Text = cx
        Instance.TextBox177.Text = cy
        解析強度.Instance.TextBox47.Text = cc
        解析強度.Instance.TextBox49.Text = ce
        解析強度.Instance.TextBox77.Text = de
        解析強度.Instance.TextBox73.Text = da
        解析強度.Instance.TextBox74.Text = dc
        解析強度.Instance.TextBox99.Text = hv
        解析強度.Instance.TextBox100.Text = hx
        解析強度.Instance.TextBox85.Text = cb
        解析強度.Instance.TextBox84.Text = cd
        解析強度.Instance.TextBox133.Text = df
        解析強度.Instance.TextBox86.Text = dd
        解析強度.Instance.TextBox87.Text = cz
        解析強度.Instance.TextBox83.Text = db
        解析強度.Instance.TextBox119.Text = hu
        解析強度.Instance.TextBox125.Text = hw
        ' Some variables here recur later on this form. For example, gi and gj also fill TextBox1
        ' and TextBox90, and ei and ej also fill TextBox33 and TextBox83, so those pairs stay in
        ' step.
        Instance.TextBox73.Text = du
        Instance.TextBox77.Text = dv
        Instance.TextBox2.Text = jc
        Instance.TextBox130.Text = gi
        Instance.TextBox133.Text = gj
        Instance.TextBox72.Text = ei
        Instance.TextBox75.Text = ej
        Instance.TextBox71.Text = eg
        Instance.TextBox74.Text = eh
        Instance.TextBox49.Text = br
        Instance.TextBox69.Text = bs
        Instance.TextBox6.Text = dk
        解析強度.Instance.TextBox51.Text = ch
        解析強度.Instance.TextBox53.Text = cl
        解析強度.Instance.TextBox50.Text = ac
        解析強度.Instance.TextBox61.Text = t
        解析強度.Instance.TextBox63.Text = v
        解析強度.Instance.TextBox109.Text = ia
        解析強度.Instance.TextBox111.Text = ie
        解析強度.Instance.TextBox52.Text = cp
        解析強度.Instance.TextBox54.Text = ct
        解析強度.Instance.TextBox48.Text = ae
        解析強度.Instance.TextBox62.Text = x
        解析強度.Instance.TextBox64.Text = z
        解析強度.Instance.TextBox110.Text = ii
        解析強度.Instance.TextBox112.Text = im
        解析強度.Instance.TextBox1.Text = cf
        解析強度.Instance.TextBox18.Text = cj
        解析強度.Instance.TextBox8.Text = ab
        解析強度.Instance.TextBox9.Text = s
        解析強度.Instance.TextBox26.Text = u
        解析強度.Instance.TextBox22.Text = jd
        解析強度.Instance.TextBox113.Text = hy
        解析強度.Instance.TextBox127.Text = ic
        解析強度.Instance.TextBox19.Text = cn
        解析強度.Instance.TextBox27.Text = cr
        解析強度.Instance.TextBox20.Text = ad
        解析強度.Instance.TextBox21.Text = w
        解析強度.Instance.TextBox28.Text = y
        解析強度.Instance.TextBox23.Text = dl
        解析強度.Instance.TextBox114.Text = ig
        解析強度.Instance.TextBox128.Text = ik
        ' The 解析強度 block just above repeats most of the ch, cl, ac, t, v pattern from earlier
        ' blocks. It adds jd and dl, which also appear in the next 解析強度 block.
        Instance.TextBox1.Text = gi
        Instance.TextBox90.Text = gj
        Instance.TextBox20.Text = dh
        Instance.TextBox54.Text = ee
        Instance.TextBox84.Text = ef
        Instance.TextBox33.Text = ei
        Instance.TextBox83.Text = ej
        ' em and en were already used for TextBox65 and TextBox215. Writing them again into
        ' TextBox5 and TextBox88 links those four boxes.
        Instance.TextBox60.Text = d
        Instance.TextBox81.Text = f
        Instance.TextBox59.Text = di
        Instance.TextBox80.Text = dj
        Instance.TextBox3.Text = ec
        Instance.TextBox89.Text = ed
        Instance.TextBox5.Text = em
        Instance.TextBox88.Text = en
        Instance.TextBox8.Text = ek
        Instance.TextBox96.Text = el
        Instance.TextBox7.Text = ax
        Instance.TextBox95.Text = ay
        Instance.TextBox9.Text = bx
        Instance.TextBox94.Text = by
        Instance.TextBox13.Text = bd
        Instance.TextBox93.Text = be
        Instance.TextBox164.Text = bv
        Instance.TextBox163.Text = bw
        解析強度.Instance.TextBox55.Text = ch
        解析強度.Instance.TextBox57.Text = cl
        解析強度.Instance.TextBox60.Text = ac
        解析強度.Instance.TextBox65.Text = t
        解析強度.Instance.TextBox67.Text = v
        解析強度.Instance.TextBox105.Text = ia
        解析強度.Instance.TextBox107.Text = ie
        解析強度.Instance.TextBox139.Text = ci
        解析強度.Instance.TextBox140.Text = cm
        解析強度.Instance.TextBox138.Text = gp
        解析強度.Instance.TextBox165.Text = gr
        解析強度.Instance.TextBox136.Text = gl
        解析強度.Instance.TextBox137.Text = gn
        解析強度.Instance.TextBox134.Text = ib
        解析強度.Instance.TextBox135.Text = [if]
        解析強度.Instance.TextBox5.Text = cf
        解析強度.Instance.TextBox30.Text = cj
        解析強度.Instance.TextBox7.Text = ab
        解析強度.Instance.TextBox6.Text = s
        解析強度.Instance.TextBox29.Text = u
        解析強度.Instance.TextBox93.Text = jd
        解析強度.Instance.TextBox115.Text = hy
        解析強度.Instance.TextBox129.Text = ic
        解析強度.Instance.TextBox153.Text = cg
        解析強度.Instance.TextBox152.Text = ck
        解析強度.Instance.TextBox155.Text = go
        解析強度.Instance.TextBox166.Text = gq
        解析強度.Instance.TextBox156.Text = gk
        解析強度.Instance.TextBox151.Text = gm
        解析強度.Instance.TextBox150.Text = je
        解析強度.Instance.TextBox149.Text = hz
        解析強度.Instance.TextBox148.Text = id
        ' Several variables in this group were used earlier: fc and fd match TextBox28 and
        ' TextBox10, ax and ay match the groups noted above, and bx, by, bv and bw repeat from the
        ' previous Instance group.
        Instance.TextBox39.Text = gy
        Instance.TextBox101.Text = gz
        Instance.TextBox22.Text = jf
        Instance.TextBox12.Text = ey
        Instance.TextBox97.Text = ez
        Instance.TextBox15.Text = ew
        Instance.TextBox107.Text = ex
        Instance.TextBox11.Text = fc
        Instance.TextBox105.Text = fd
        Instance.TextBox14.Text = fa
        Instance.TextBox106.Text = fb
        Instance.TextBox4.Text = fe
        Instance.TextBox104.Text = ff
        Instance.TextBox26.Text = fg
        Instance.TextBox91.Text = fh
        Instance.TextBox40.Text = dn
        Instance.TextBox102.Text = [do]
        Instance.TextBox21.Text = eu
        Instance.TextBox118.Text = ev
        Instance.TextBox25.Text = eq
        Instance.TextBox110.Text = er
        Instance.TextBox19.Text = es
        Instance.TextBox117.Text = et
        Instance.TextBox18.Text = fk
        Instance.TextBox116.Text = fl
        Instance.TextBox17.Text = fi
        Instance.TextBox115.Text = fj
        ' This is the last reuse of ax and ay, which now feed TextBox16 and TextBox114 as well.
        Instance.TextBox16.Text = ax
        Instance.TextBox114.Text = ay
        Instance.TextBox36.Text = bx
        Instance.TextBox112.Text = by
        Instance.TextBox37.Text = bn
        Instance.TextBox111.Text = bo
        Instance.TextBox38.Text = bj
        Instance.TextBox113.Text = bk
        Instance.TextBox161.Text = bv
        Instance.TextBox160.Text = bw
        Instance.TextBox166.Text = bl
        Instance.TextBox165.Text = bm
        Instance.TextBox168.Text = bh
        Instance.TextBox167.Text = bi
        解析強度.Instance.TextBox56.Text = cp
        解析強度.Instance.TextBox58.Text = ct
        解析強度.Instance.TextBox59.Text = ae
        解析強度.Instance.TextBox66.Text = x
        解析強度.Instance.TextBox68.Text = z
        解析強度.Instance.TextBox106.Text = ii
        解析強度.Instance.TextBox108.Text = im
        解析強度.Instance.TextBox146.Text = cq
        解析強度.Instance.TextBox147.Text = cu
        解析強度.Instance.TextBox167.Text = hg
        解析強度.Instance.TextBox145.Text = hi
        解析強度.Instance.TextBox143.Text = hb
        解析強度.Instance.TextBox144.Text = hd
        解析強度.Instance.TextBox141.Text = ij
        解析強度.Instance.TextBox142.Text = [in]
        解析強度.Instance.TextBox2.Text = cn
        解析強度.Instance.TextBox32.Text = cr
        解析強度.Instance.TextBox4.Text = ad
        解析強度.Instance.TextBox3.Text = w
        解析強度.Instance.TextBox31.Text = y
        解析強度.Instance.TextBox94.Text = dl
        解析強度.Instance.TextBox116.Text = ig
        解析強度.Instance.TextBox130.Text = ik
        解析強度.Instance.TextBox162.Text = co
        解析強度.Instance.TextBox161.Text = cs
        解析強度.Instance.TextBox164.Text = hf
        解析強度.Instance.TextBox168.Text = hh
        解析強度.Instance.TextBox163.Text = ha
        解析強度.Instance.TextBox158.Text = hc
        解析強度.Instance.TextBox160.Text = dm
        解析強度.Instance.TextBox159.Text = ih
        解析強度.Instance.TextBox157.Text = il
        ' Show runs only after every assignment above, on both forms, has finished. The form
        ' therefore appears already cleared. If it was open but hidden, it is made visible.
        Instance.Show()
        ' BringToFront raises the form above its sibling windows in z-order. This covers the case
        ' where it was already visible but hidden behind other windows.
        Instance.BringToFront()
    End Sub

End Class
