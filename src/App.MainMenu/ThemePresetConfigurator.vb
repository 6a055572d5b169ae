''' <summary>
''' Fills inherited fields from a numeric preset selector. The override reads bpm and runs one
''' Select Case branch. That branch writes a display string into bpn, two My.Resources items into
''' bpp and bpq, Boolean flags into bpr and bqb, and Color values into bps through bqa. Branches
''' only assign and never read the fields back, so any field a branch skips keeps whatever value it
''' held before the call.
''' </summary>
Friend Class ThemePresetConfigurator
    Inherits ThemeBase

    ''' <summary>
    ''' There is no Case Else, so 0, negatives, the gaps 3 to 10, 12 to 20, 22, 24, 28 and 29, and
    ''' anything above 40 leave every field unchanged. Cases match exact values, so a new preset
    ''' needs its own Case with a full set of assignments.
    ''' </summary>
    Protected Overrides Sub ApplyThemePreset()
        ' bpm is only read here, so repeated calls with the same bpm produce the same field
        ' values, apart from whatever the CapaUtil palette returns at the time.
        Select Case bpm
                '--------------------------------------------------------------------------
            Case 1
                ' Case 1 writes only bpn, bpp, bpq, bpr and bqb. Colors bps through bqa and bqc
                ' keep their earlier values, so the colors under preset 1 depend on what ran
                ' before. It is also the only case that sets bqb to False.
                bpn = "Bdp-Net"
                bpp = My.Resources.clw
                bpq = My.Resources.clb
                bpr = False
                bqb = False
                '--------------------------------------------------------------------------
            Case 2
                ' Case 2 reuses case 1's bpn string with other resources and both flags True. Of
                ' the colors it writes only bpy, bpz and bqa, leaving bps through bpx untouched.
                bpn = "Bdp-Net"
                bpp = My.Resources.clo
                bpq = My.Resources.ckw
                bpr = True
                bqb = True

                ' Three-argument FromArgb gives alpha 255, so every color here is opaque. This is
                ' the only case where bpz and bqa match, both (77, 72, 72).
                bpy = Color.FromArgb(255, 255, 255)
                bpz = Color.FromArgb(77, 72, 72)
                bqa = Color.FromArgb(77, 72, 72)
                '--------------------------------------------------------------------------
            Case 11
                ' Case 11 matches case 27 color for color except bpy, (235, 146, 93) instead of
                ' (247, 147, 30), and bpr, which is False instead of True.
                bpn = "Marca Alfa"
                bpp = My.Resources.clt
                bpq = My.Resources.cky
                bpr = False
                ' Palette values are read when the branch runs, so they reflect
                ' PaletaColoresMenuGeneralLateral as it stands at call time, here and in every
                ' case that uses it.
                bps = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpt = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetraDeshabilitada
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.FromArgb(60, 60, 60)
                bpx = Color.Black
                bpy = Color.FromArgb(235, 146, 93)
                bpz = Color.FromArgb(60, 60, 60)
                ' Most cases pair bpz (60, 60, 60) with bqa (30, 30, 30). Wherever the values
                ' differ, bqa is still lower than bpz on every channel.
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 21
                ' Case 21 puts light grays in bpz (220) and bqa (190), 30 apart per channel, with
                ' a dark bpy (50, 20, 20). This reverses the dark bpz pattern of most cases.
                bpn = "Marca Beta"
                bpp = My.Resources.cmd
                bpq = My.Resources.cli
                bpr = True
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = Color.WhiteSmoke
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.WhiteSmoke
                bpx = Color.FromArgb(200, 200, 200)
                bpy = Color.FromArgb(50, 20, 20)
                bpz = Color.FromArgb(220, 220, 220)
                bqa = Color.FromArgb(190, 190, 190)
                bqb = True
                '--------------------------------------------------------------------------
            Case 23
                ' Case 23 matches case 39 except that bpr is False and bpw is White rather than
                ' WhiteSmoke.
                bpn = "Marca Gamma"
                bpp = My.Resources.cly
                bpq = My.Resources.cld
                bpr = False
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = Color.WhiteSmoke
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.White
                bpx = Color.WhiteSmoke
                bpy = Color.WhiteSmoke
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 25
                bpn = "Marca Delta"
                bpp = My.Resources.cmb
                bpq = My.Resources.clg
                bpr = True
                ' One local feeds bps, bpu, bpw and bpx, so they stay identical. bqa repeats (0,
                ' 76, 174) as a literal, so editing colorMarca does not carry over to bqa.
                Dim colorMarca = Color.FromArgb(0, 76, 174)
                bps = colorMarca
                bpt = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetraDeshabilitada
                bpu = colorMarca
                bpv = Color.FromArgb(100, 100, 100)
                bpw = colorMarca
                bpx = colorMarca
                bpy = Color.WhiteSmoke
                ' bpz is colorMarca raised by 20 per channel: (0+20, 76+20, 174+20) = (20, 96,
                ' 194).
                bpz = Color.FromArgb(20, 96, 194)
                bqa = Color.FromArgb(0, 76, 174)
                bqb = True
                '--------------------------------------------------------------------------
            Case 26
                ' Case 26 repeats case 21's bps through bpx. It uses WhiteSmoke for bpy, and (90,
                ' 90, 90) and (60, 60, 60), 30 apart, for bpz and bqa.
                bpn = "Marca Epsilon"
                bpp = My.Resources.cmf
                bpq = My.Resources.clj
                bpr = True
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = Color.WhiteSmoke
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.WhiteSmoke
                bpx = Color.FromArgb(200, 200, 200)
                bpy = Color.WhiteSmoke
                bpz = Color.FromArgb(90, 90, 90)
                bqa = Color.FromArgb(60, 60, 60)
                bqb = True
                '--------------------------------------------------------------------------
            Case 27
                ' Cases 27, 34, 35 and 38 assign identical colors and bqb. They differ only in
                ' bpn, the resources, bpr (False only in 38) and bqc (set only in 34).
                bpn = "Marca Zeta"
                bpp = My.Resources.clz
                bpq = My.Resources.cle
                bpr = True
                bps = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpt = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetraDeshabilitada
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.FromArgb(60, 60, 60)
                bpx = Color.Black
                bpy = Color.FromArgb(247, 147, 30)
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 30
                ' Case 30 pairs a WhiteSmoke bps with Black for bpu, bpw and bpx. Its bqa (50, 20,
                ' 20) is bpz (80, 50, 50) minus 30 per channel.
                bpn = "Marca Eta"
                bpp = My.Resources.cmc
                bpq = My.Resources.clh
                bpr = True
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = Color.Black
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.Black
                bpx = Color.Black
                bpy = Color.White
                bpz = Color.FromArgb(80, 50, 50)
                bqa = Color.FromArgb(50, 20, 20)
                bqb = True
                '--------------------------------------------------------------------------
            Case 31
                ' Case 31 takes only bpu from the shared palette and uses blues (25, 78, 148) and
                ' (13, 60, 114) for bpz and bqa.
                bpn = "Marca Theta"
                bpp = My.Resources.cma
                bpq = My.Resources.clf
                bpr = False
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.WhiteSmoke
                bpx = Color.WhiteSmoke
                bpy = Color.WhiteSmoke
                bpz = Color.FromArgb(25, 78, 148)
                bqa = Color.FromArgb(13, 60, 114)
                bqb = True
                '--------------------------------------------------------------------------
            Case 32
                ' Case 32 keeps case 31's text colors but sets bpr True and uses case 27's bpy,
                ' bpz and bqa.
                bpn = "Marca Iota"
                bpp = My.Resources.clv
                bpq = My.Resources.cla
                bpr = True
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.WhiteSmoke
                bpx = Color.WhiteSmoke
                bpy = Color.FromArgb(247, 147, 30)
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 33
                bpn = "Marca Kappa"
                bpp = My.Resources.clu
                bpq = My.Resources.ckz
                bpr = True
                bps = Color.WhiteSmoke
                ' Case 33 is the only branch using 150 rather than 100 for bpt and bpv.
                bpt = Color.FromArgb(150, 150, 150)
                bpu = Color.WhiteSmoke
                bpv = Color.FromArgb(150, 150, 150)
                bpw = Color.WhiteSmoke
                bpx = Color.FromArgb(200, 200, 200)
                bpy = Color.WhiteSmoke
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 34
                bpn = "Marca Lambda"
                bpp = My.Resources.cmg
                bpq = My.Resources.clk
                bpr = True
                bps = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpt = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetraDeshabilitada
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.FromArgb(60, 60, 60)
                bpx = Color.Black
                bpy = Color.FromArgb(247, 147, 30)
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                ' Only case 34 writes bqc, and no branch resets it. After this case runs, bqc
                ' stays (0, 0) under any later preset.
                bqc = New System.Drawing.Point(0, 0)
                '--------------------------------------------------------------------------
            Case 35
                bpn = "Marca Mu"
                bpp = My.Resources.clx
                bpq = My.Resources.clc
                bpr = True
                bps = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpt = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetraDeshabilitada
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.FromArgb(60, 60, 60)
                bpx = Color.Black
                bpy = Color.FromArgb(247, 147, 30)
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 36
                bpn = "Marca Nu"
                bpp = My.Resources.clp
                bpq = My.Resources.cks
                bpr = True
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                ' Case 36 uses one tone (51, 59, 70) for bpu, bpw, bpx and bpz, with bqa 10 lower
                ' per channel at (41, 49, 60).
                bpu = Color.FromArgb(51, 59, 70)
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.FromArgb(51, 59, 70)
                bpx = Color.FromArgb(51, 59, 70)
                bpy = Color.FromArgb(100, 208, 234)
                bpz = Color.FromArgb(51, 59, 70)
                bqa = Color.FromArgb(41, 49, 60)
                bqb = True
                '--------------------------------------------------------------------------
            Case 37
                bpn = "Marca Xi"
                bpp = My.Resources.cls
                bpq = My.Resources.ckv
                bpr = True
                bps = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpt = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetraDeshabilitada
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.FromArgb(60, 60, 60)
                bpx = Color.Black
                ' Case 37 equals case 27 except that bpy is WhiteSmoke.
                bpy = Color.WhiteSmoke
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 38
                bpn = "Marca Omicron"
                bpp = My.Resources.cme
                bpq = My.Resources.cku
                bpr = False
                bps = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpt = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetraDeshabilitada
                bpu = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.FromArgb(60, 60, 60)
                bpx = Color.Black
                bpy = Color.FromArgb(247, 147, 30)
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True
                '--------------------------------------------------------------------------
            Case 39
                bpn = "Marca Pi"
                bpp = My.Resources.clq
                bpq = My.Resources.ckt
                bpr = True
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = Color.WhiteSmoke
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.WhiteSmoke
                bpx = Color.WhiteSmoke
                bpy = Color.WhiteSmoke
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True

            Case 40
                ' Case 40 assigns exactly case 39's colors and flags and differs only in bpn and
                ' the two resources. A shared color change must therefore be made in both
                ' branches.
                bpn = "Marca Rho"
                bpp = My.Resources.clr
                bpq = My.Resources.ckx
                bpr = True
                bps = Color.WhiteSmoke
                bpt = Color.FromArgb(100, 100, 100)
                bpu = Color.WhiteSmoke
                bpv = Color.FromArgb(100, 100, 100)
                bpw = Color.WhiteSmoke
                bpx = Color.WhiteSmoke
                bpy = Color.WhiteSmoke
                bpz = Color.FromArgb(60, 60, 60)
                bqa = Color.FromArgb(30, 30, 30)
                bqb = True

        End Select
    End Sub

End Class
