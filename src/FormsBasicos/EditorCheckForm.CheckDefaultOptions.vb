' Sets a fixed default selection on the form by forcing the Checked property of many EditorCheck
' and OptionCheck controls to True. One routine does all the work. It first ticks a base set, but
' only once the form's _isLoaded field is True. It then ticks up to seven further sets, each gated
' by its own FeatureFlags.IsGroupNEnabled() call, and the flags are tested in order from 1 to 7 on
' every run, whatever _isLoaded holds. Nothing here ever writes False, so after a call the ticked
' boxes are those ticked before plus every set whose condition held.
Option Explicit On

Partial Public Class EditorCheckForm
    Inherits CapaUtil.zFormBase

#Region "Métodos privados"

    ''' <summary>
    ''' Has the sender and EventArgs shape of a .NET event handler, so it can be attached to an
    ''' event, yet neither argument is read and nothing is returned. Its only effect is on the
    ''' controls' Checked values. Because it is Private, any direct call or event wiring has to be
    ''' set up from code inside EditorCheckForm. Running it twice in a row ticks the same boxes as
    ''' running it once, as long as the flags return the same results both times.
    ''' </summary>
    Private Sub CheckDefaultOptions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The base set is guarded by _isLoaded, which this routine reads but never sets. Worked
        ' case: if the routine runs while _isLoaded is False and only flag 3 returns True, none of
        ' the base boxes change and only the group 3 boxes are ticked. A later run with _isLoaded
        ' True then adds the base set on top of them.
        If _isLoaded Then

            ' Every line in this block writes the same value, True, so moving lines around inside
            ' the block does not change which boxes this method's own writes leave ticked. To make
            ' another box part of the defaults that depend only on _isLoaded and on no flag, add
            ' one more assignment inside this If.
            OptionCheck11.Checked = True

            OptionCheck10.Checked = True

            OptionCheck9.Checked = True

            OptionCheck8.Checked = True

            OptionCheck36.Checked = True

            OptionCheck7.Checked = True

            OptionCheck6.Checked = True

            OptionCheck5.Checked = True

            OptionCheck4.Checked = True

            OptionCheck3.Checked = True

            OptionCheck2.Checked = True

            OptionCheck1.Checked = True

            ' The OptionCheck controls ticked in this base block cover every number from 1 through
            ' 47. Numbers 48 to 69 are set only under flag 3, and 70 to 77 only under flag 4,
            ' which helps when deciding where a new OptionCheck belongs.
            OptionCheck35.Checked = True

            OptionCheck42.Checked = True

            OptionCheck44.Checked = True

            ' EditorCheck names must be matched as whole identifiers. EditorCheck62 and
            ' EditorCheck062 are two different controls, and both are ticked in this block, so a
            ' search for one name does not find the other.
            EditorCheck31.Checked = True

            EditorCheck62.Checked = True

            EditorCheck74.Checked = True

            EditorCheck80.Checked = True

            OptionCheck22.Checked = True

            OptionCheck21.Checked = True

            OptionCheck20.Checked = True

            OptionCheck19.Checked = True

            OptionCheck18.Checked = True

            OptionCheck17.Checked = True

            OptionCheck16.Checked = True

            OptionCheck15.Checked = True

            OptionCheck14.Checked = True

            OptionCheck13.Checked = True

            OptionCheck12.Checked = True

            OptionCheck34.Checked = True

            OptionCheck32.Checked = True

            OptionCheck41.Checked = True

            OptionCheck43.Checked = True

            OptionCheck46.Checked = True

            EditorCheck61.Checked = True

            EditorCheck70.Checked = True

            EditorCheck81.Checked = True

            EditorCheck092.Checked = True

            OptionCheck31.Checked = True

            OptionCheck30.Checked = True

            OptionCheck29.Checked = True

            OptionCheck28.Checked = True

            OptionCheck27.Checked = True

            OptionCheck26.Checked = True

            OptionCheck25.Checked = True

            OptionCheck24.Checked = True

            OptionCheck23.Checked = True


            OptionCheck33.Checked = True

            OptionCheck37.Checked = True

            OptionCheck38.Checked = True


            OptionCheck40.Checked = True

            OptionCheck45.Checked = True

            EditorCheck79.Checked = True

            EditorCheck042.Checked = True

            EditorCheck132.Checked = True

            EditorCheck162.Checked = True

            EditorCheck062.Checked = True

            OptionCheck39.Checked = True

            OptionCheck47.Checked = True

            EditorCheck67.Checked = True


            ' The rest of the base set is EditorCheck controls only. Like the OptionCheck lines
            ' above, they depend on _isLoaded alone and on no flag.
            EditorCheck212.Checked = True

            EditorCheck202.Checked = True

            EditorCheck252.Checked = True

            EditorCheck242.Checked = True

            EditorCheck322.Checked = True

            EditorCheck374.Checked = True

            EditorCheck394.Checked = True

            EditorCheck464.Checked = True

            EditorCheck504.Checked = True

            EditorCheck554.Checked = True

            EditorCheck624.Checked = True

            EditorCheck694.Checked = True

            EditorCheck764.Checked = True

            EditorCheck834.Checked = True

            EditorCheck065.Checked = True

            EditorCheck115.Checked = True

            EditorCheck185.Checked = True

        End If

        ' Group 1 runs only after the base block has finished, so when _isLoaded is True and flag
        ' 1 is on, the base boxes are already ticked before any of these. The flag is evaluated
        ' even when _isLoaded is False, because this If sits outside the base block.
        If FeatureFlags.IsGroup1Enabled() Then

            EditorCheck173.Checked = True

            EditorCheck163.Checked = True

            EditorCheck153.Checked = True

            EditorCheck143.Checked = True

            EditorCheck712.Checked = True

            EditorCheck133.Checked = True

            EditorCheck123.Checked = True

            EditorCheck113.Checked = True

            EditorCheck103.Checked = True

            EditorCheck093.Checked = True

            EditorCheck083.Checked = True

            EditorCheck073.Checked = True

            ' Names ending in 2, 3, 4 and 5 are mixed within this group, so the trailing digit of
            ' a control's name does not tell which flag ticks it. Check the lists themselves
            ' before moving or adding a box.
            EditorCheck722.Checked = True

            EditorCheck652.Checked = True

            EditorCheck642.Checked = True

            EditorCheck592.Checked = True

            EditorCheck582.Checked = True

            EditorCheck542.Checked = True

            EditorCheck522.Checked = True

            EditorCheck492.Checked = True

            EditorCheck063.Checked = True

            EditorCheck053.Checked = True

            EditorCheck043.Checked = True

            EditorCheck033.Checked = True

            EditorCheck023.Checked = True

            EditorCheck013.Checked = True

            EditorCheck892.Checked = True

            EditorCheck882.Checked = True

            EditorCheck872.Checked = True

            EditorCheck862.Checked = True

            EditorCheck852.Checked = True

            EditorCheck742.Checked = True

            EditorCheck842.Checked = True

            EditorCheck662.Checked = True

            EditorCheck632.Checked = True

            EditorCheck622.Checked = True

            EditorCheck572.Checked = True

            EditorCheck552.Checked = True

            EditorCheck512.Checked = True

            EditorCheck452.Checked = True

            EditorCheck832.Checked = True

            EditorCheck822.Checked = True

            EditorCheck812.Checked = True

            EditorCheck802.Checked = True

            EditorCheck792.Checked = True

            EditorCheck782.Checked = True

            EditorCheck772.Checked = True

            EditorCheck762.Checked = True

            EditorCheck752.Checked = True

            EditorCheck732.Checked = True

            EditorCheck702.Checked = True

            EditorCheck692.Checked = True

            EditorCheck672.Checked = True

            EditorCheck612.Checked = True

            EditorCheck532.Checked = True

            EditorCheck502.Checked = True

            EditorCheck472.Checked = True

            EditorCheck442.Checked = True

            EditorCheck432.Checked = True

            EditorCheck462.Checked = True

            EditorCheck682.Checked = True

            EditorCheck602.Checked = True

            EditorCheck562.Checked = True

            EditorCheck482.Checked = True

            EditorCheck422.Checked = True

            EditorCheck412.Checked = True

            EditorCheck402.Checked = True

            EditorCheck392.Checked = True

            EditorCheck382.Checked = True

            EditorCheck372.Checked = True

            EditorCheck362.Checked = True

            EditorCheck384.Checked = True

            EditorCheck404.Checked = True

            EditorCheck474.Checked = True

            EditorCheck514.Checked = True

            EditorCheck564.Checked = True

            EditorCheck634.Checked = True

            EditorCheck704.Checked = True

            EditorCheck774.Checked = True

            EditorCheck844.Checked = True

            EditorCheck075.Checked = True

            EditorCheck125.Checked = True

            EditorCheck195.Checked = True
        End If

        ' This group is ticked when FeatureFlags.IsGroup2Enabled() returns True at the moment of the
        ' call. The result is read again on each call and is not kept on the form, so a change in
        ' the flag shows up the next time this method runs. A later False does not untick boxes
        ' already ticked here.
        If FeatureFlags.IsGroup2Enabled() Then

            ' Worked order: with _isLoaded True and flags 1 and 2 both on, a call ticks the base
            ' set, then group 1, then these boxes, one block after another.
            EditorCheck813.Checked = True

            EditorCheck803.Checked = True

            EditorCheck793.Checked = True

            EditorCheck91.Checked = True

            EditorCheck473.Checked = True

            EditorCheck783.Checked = True

            EditorCheck773.Checked = True

            EditorCheck763.Checked = True

            EditorCheck753.Checked = True

            EditorCheck743.Checked = True

            EditorCheck733.Checked = True

            EditorCheck723.Checked = True

            EditorCheck483.Checked = True

            EditorCheck423.Checked = True

            EditorCheck413.Checked = True

            EditorCheck363.Checked = True

            EditorCheck353.Checked = True

            EditorCheck313.Checked = True

            EditorCheck293.Checked = True

            EditorCheck823.Checked = True

            EditorCheck833.Checked = True

            EditorCheck713.Checked = True

            EditorCheck703.Checked = True

            EditorCheck693.Checked = True

            EditorCheck683.Checked = True

            EditorCheck673.Checked = True

            EditorCheck663.Checked = True

            EditorCheck653.Checked = True

            EditorCheck643.Checked = True

            EditorCheck633.Checked = True

            EditorCheck623.Checked = True

            EditorCheck613.Checked = True

            EditorCheck503.Checked = True

            EditorCheck603.Checked = True

            EditorCheck433.Checked = True

            EditorCheck403.Checked = True

            EditorCheck393.Checked = True

            EditorCheck343.Checked = True

            EditorCheck323.Checked = True

            EditorCheck283.Checked = True

            EditorCheck253.Checked = True

            EditorCheck015.Checked = True

            EditorCheck593.Checked = True

            EditorCheck583.Checked = True

            EditorCheck573.Checked = True

            EditorCheck563.Checked = True

            EditorCheck553.Checked = True

            EditorCheck543.Checked = True

            EditorCheck533.Checked = True

            EditorCheck523.Checked = True

            EditorCheck513.Checked = True

            EditorCheck493.Checked = True

            EditorCheck463.Checked = True

            EditorCheck443.Checked = True

            EditorCheck383.Checked = True

            EditorCheck303.Checked = True

            EditorCheck273.Checked = True

            EditorCheck243.Checked = True

            EditorCheck233.Checked = True

            EditorCheck263.Checked = True

            EditorCheck453.Checked = True

            EditorCheck373.Checked = True

            EditorCheck333.Checked = True

            EditorCheck223.Checked = True

            EditorCheck213.Checked = True

            EditorCheck203.Checked = True

            EditorCheck193.Checked = True

            EditorCheck183.Checked = True

            EditorCheck414.Checked = True

            EditorCheck494.Checked = True

            EditorCheck524.Checked = True

            EditorCheck574.Checked = True

            EditorCheck644.Checked = True

            EditorCheck714.Checked = True

            EditorCheck784.Checked = True

            EditorCheck854.Checked = True

            EditorCheck025.Checked = True

            EditorCheck085.Checked = True

            EditorCheck135.Checked = True

            EditorCheck205.Checked = True
        End If

        ' Flag 3 is tested in its own If, not as an ElseIf of flag 2, so any combination of flags
        ' can be on together and each adds its own boxes. Group 3 holds the OptionCheck controls
        ' numbered 48 to 69 together with a set of EditorCheck controls. None of those OptionCheck
        ' numbers is ticked anywhere else in this routine.
        If FeatureFlags.IsGroup3Enabled() Then

            OptionCheck53.Checked = True

            OptionCheck52.Checked = True

            OptionCheck51.Checked = True

            OptionCheck50.Checked = True

            OptionCheck49.Checked = True

            OptionCheck48.Checked = True

            OptionCheck67.Checked = True

            OptionCheck66.Checked = True

            OptionCheck65.Checked = True

            OptionCheck64.Checked = True

            OptionCheck63.Checked = True

            OptionCheck60.Checked = True

            EditorCheck58.Checked = True

            EditorCheck71.Checked = True

            EditorCheck86.Checked = True

            EditorCheck525.Checked = True

            EditorCheck102.Checked = True

            EditorCheck172.Checked = True

            EditorCheck262.Checked = True

            EditorCheck843.Checked = True

            ' The OptionCheck list resumes here after the first run of EditorCheck lines. The
            ' group is sorted neither by kind nor by number, so scan the whole block before adding
            ' a box; an entry listed twice would only repeat a write.
            OptionCheck59.Checked = True

            OptionCheck58.Checked = True

            OptionCheck57.Checked = True

            OptionCheck56.Checked = True

            OptionCheck55.Checked = True

            OptionCheck54.Checked = True

            OptionCheck69.Checked = True

            OptionCheck68.Checked = True

            OptionCheck62.Checked = True

            OptionCheck61.Checked = True

            EditorCheck32.Checked = True

            EditorCheck68.Checked = True

            EditorCheck76.Checked = True

            EditorCheck87.Checked = True

            EditorCheck012.Checked = True

            EditorCheck152.Checked = True

            EditorCheck272.Checked = True

            EditorCheck332.Checked = True

            EditorCheck424.Checked = True

            EditorCheck584.Checked = True

            EditorCheck724.Checked = True

            EditorCheck794.Checked = True

            EditorCheck654.Checked = True

            EditorCheck864.Checked = True

            EditorCheck035.Checked = True

            ' If flag 3 is off, none of these controls is touched, so any of them already ticked
            ' by the user or by other code stays ticked.
            EditorCheck145.Checked = True
        End If

        ' This group is ticked only when FeatureFlags.IsGroup4Enabled() is True. It does not depend on
        ' _isLoaded, so it can be applied before the base set on an early call.
        If FeatureFlags.IsGroup4Enabled() Then

            ' This list runs from EditorCheck16 down to EditorCheck04, while the nearby two-digit
            ' names EditorCheck39 to EditorCheck50 belong to group 5. Neighbouring numbers can
            ' therefore sit under different flags.
            EditorCheck16.Checked = True

            EditorCheck15.Checked = True

            EditorCheck105.Checked = True

            EditorCheck14.Checked = True

            EditorCheck13.Checked = True

            EditorCheck12.Checked = True

            EditorCheck11.Checked = True

            EditorCheck10.Checked = True

            EditorCheck09.Checked = True

            EditorCheck08.Checked = True

            EditorCheck07.Checked = True

            EditorCheck06.Checked = True

            EditorCheck05.Checked = True

            EditorCheck04.Checked = True

            EditorCheck59.Checked = True

            EditorCheck75.Checked = True

            EditorCheck82.Checked = True

            EditorCheck85.Checked = True

            EditorCheck072.Checked = True

            EditorCheck182.Checked = True

            EditorCheck292.Checked = True

            EditorCheck853.Checked = True

            EditorCheck01.Checked = True

            ' OptionCheck70 to OptionCheck77 are ticked only here. With flag 4 off, those eight
            ' controls are never set by this routine.
            OptionCheck77.Checked = True

            OptionCheck76.Checked = True

            OptionCheck75.Checked = True

            OptionCheck74.Checked = True

            OptionCheck73.Checked = True

            OptionCheck72.Checked = True

            OptionCheck71.Checked = True

            OptionCheck70.Checked = True

            EditorCheck27.Checked = True

            EditorCheck26.Checked = True

            EditorCheck25.Checked = True

            EditorCheck24.Checked = True

            EditorCheck64.Checked = True

            EditorCheck72.Checked = True

            EditorCheck84.Checked = True

            EditorCheck022.Checked = True

            EditorCheck112.Checked = True

            EditorCheck232.Checked = True

            EditorCheck282.Checked = True

            EditorCheck434.Checked = True

            EditorCheck21.Checked = True

            EditorCheck20.Checked = True

            EditorCheck19.Checked = True

            EditorCheck18.Checked = True

            EditorCheck17.Checked = True

            EditorCheck30.Checked = True

            EditorCheck29.Checked = True

            EditorCheck28.Checked = True

            EditorCheck03.Checked = True

            EditorCheck02.Checked = True

            EditorCheck23.Checked = True

            EditorCheck22.Checked = True

            EditorCheck33.Checked = True

            EditorCheck63.Checked = True

            EditorCheck77.Checked = True

            EditorCheck83.Checked = True

            EditorCheck052.Checked = True

            EditorCheck142.Checked = True

            EditorCheck222.Checked = True

            EditorCheck342.Checked = True

            EditorCheck484.Checked = True

            EditorCheck534.Checked = True

            EditorCheck594.Checked = True

            EditorCheck664.Checked = True

            EditorCheck734.Checked = True

            EditorCheck804.Checked = True

            EditorCheck874.Checked = True

            EditorCheck90.Checked = True

            EditorCheck045.Checked = True

            EditorCheck155.Checked = True

            ' Group 4 ends here. When flags 3 and 4 are both on, the OptionCheck controls 48 to 77
            ' are all ticked, and with _isLoaded also True every OptionCheck from 1 to 77 is. The
            ' base block and groups 3 and 4 are the only places that set OptionCheck controls;
            ' groups 1, 2, 5, 6 and 7 set EditorCheck controls only.
            EditorCheck535.Checked = True
        End If

        ' This group is ticked only when FeatureFlags.IsGroup5Enabled() is True. Like every other
        ' group, it only adds ticks and leaves boxes outside its list untouched.
        If FeatureFlags.IsGroup5Enabled() Then

            EditorCheck50.Checked = True

            EditorCheck49.Checked = True

            EditorCheck48.Checked = True

            EditorCheck47.Checked = True

            EditorCheck46.Checked = True

            EditorCheck45.Checked = True

            EditorCheck44.Checked = True

            EditorCheck43.Checked = True

            EditorCheck42.Checked = True

            EditorCheck41.Checked = True

            EditorCheck40.Checked = True

            EditorCheck39.Checked = True

            EditorCheck60.Checked = True

            EditorCheck69.Checked = True

            EditorCheck78.Checked = True

            EditorCheck88.Checked = True

            EditorCheck082.Checked = True

            EditorCheck192.Checked = True

            EditorCheck302.Checked = True

            EditorCheck863.Checked = True

            EditorCheck444.Checked = True

            ' Worked case for this group: with _isLoaded False and only flag 5 on, a call ticks
            ' just this list, including EditorCheck38 down to EditorCheck34 here. It leaves the
            ' base set and every other group's boxes as they were.
            EditorCheck38.Checked = True

            EditorCheck37.Checked = True

            EditorCheck36.Checked = True

            EditorCheck35.Checked = True

            EditorCheck34.Checked = True

            EditorCheck52.Checked = True

            EditorCheck51.Checked = True

            EditorCheck56.Checked = True

            EditorCheck55.Checked = True

            EditorCheck54.Checked = True

            EditorCheck53.Checked = True

            EditorCheck57.Checked = True

            EditorCheck66.Checked = True

            EditorCheck65.Checked = True

            EditorCheck73.Checked = True

            EditorCheck89.Checked = True

            EditorCheck032.Checked = True

            EditorCheck122.Checked = True

            EditorCheck312.Checked = True

            EditorCheck352.Checked = True

            EditorCheck544.Checked = True

            EditorCheck604.Checked = True

            EditorCheck744.Checked = True

            EditorCheck814.Checked = True

            EditorCheck674.Checked = True

            EditorCheck883.Checked = True

            EditorCheck055.Checked = True

            EditorCheck165.Checked = True
        End If

        ' This group is ticked only when FeatureFlags.IsGroup6Enabled() is True. It is independent of
        ' the other flags, so it applies the same whether flags 1 to 5 are on or off.
        If FeatureFlags.IsGroup6Enabled() Then

            ' With _isLoaded True and flags 1 through 6 all on, this block is the sixth flag group
            ' to run, after group 5 and before group 7. Since every write is True, that order
            ' matters only to code that reacts to each individual change of a box.
            EditorCheck364.Checked = True

            EditorCheck354.Checked = True

            EditorCheck344.Checked = True

            EditorCheck334.Checked = True

            EditorCheck324.Checked = True

            EditorCheck314.Checked = True

            EditorCheck304.Checked = True

            EditorCheck294.Checked = True

            EditorCheck284.Checked = True

            EditorCheck274.Checked = True

            EditorCheck264.Checked = True

            EditorCheck254.Checked = True

            EditorCheck134.Checked = True

            EditorCheck124.Checked = True

            EditorCheck104.Checked = True

            EditorCheck084.Checked = True

            EditorCheck873.Checked = True

            EditorCheck054.Checked = True

            EditorCheck034.Checked = True

            EditorCheck014.Checked = True

            EditorCheck244.Checked = True

            EditorCheck234.Checked = True

            EditorCheck224.Checked = True

            EditorCheck214.Checked = True

            EditorCheck204.Checked = True

            EditorCheck194.Checked = True

            EditorCheck184.Checked = True

            EditorCheck174.Checked = True

            EditorCheck164.Checked = True

            EditorCheck154.Checked = True

            EditorCheck144.Checked = True

            EditorCheck114.Checked = True

            EditorCheck094.Checked = True

            EditorCheck074.Checked = True

            EditorCheck064.Checked = True

            EditorCheck044.Checked = True

            EditorCheck024.Checked = True

            EditorCheck454.Checked = True

            EditorCheck614.Checked = True

            EditorCheck684.Checked = True

            EditorCheck754.Checked = True

            EditorCheck824.Checked = True

            EditorCheck893.Checked = True

            EditorCheck095.Checked = True

            EditorCheck175.Checked = True
        End If

        ' This group is ticked only when FeatureFlags.IsGroup7Enabled() is True. It is the last group,
        ' so any box it shares with an earlier group is already True by the time this block runs,
        ' and setting it again changes nothing.
        If FeatureFlags.IsGroup7Enabled() Then

            ' Every name in this group ends in 5, unlike the mixed endings of the earlier groups.
            ' Each earlier group also contains some names ending in 5, so that ending alone does
            ' not mark a box as belonging here.
            EditorCheck515.Checked = True

            EditorCheck505.Checked = True

            EditorCheck495.Checked = True

            EditorCheck335.Checked = True

            EditorCheck485.Checked = True

            EditorCheck475.Checked = True

            EditorCheck315.Checked = True

            EditorCheck295.Checked = True

            EditorCheck325.Checked = True

            EditorCheck455.Checked = True

            EditorCheck445.Checked = True

            EditorCheck365.Checked = True

            EditorCheck355.Checked = True

            EditorCheck465.Checked = True

            EditorCheck345.Checked = True

            EditorCheck265.Checked = True

            EditorCheck275.Checked = True

            EditorCheck385.Checked = True

            EditorCheck425.Checked = True

            EditorCheck215.Checked = True

            EditorCheck255.Checked = True

            EditorCheck415.Checked = True

            EditorCheck285.Checked = True

            EditorCheck305.Checked = True

            EditorCheck245.Checked = True

            EditorCheck405.Checked = True

            EditorCheck395.Checked = True

            EditorCheck375.Checked = True

            EditorCheck235.Checked = True

            EditorCheck225.Checked = True


            ' This is the final assignment of the routine. After it the method returns with no
            ' value and no reset step, so the ticks from this call stay until other code clears
            ' them.
            EditorCheck435.Checked = True
        End If

    End Sub

#End Region

End Class
