' Sets the Checked value of a large set of form controls to False. The controls are split into one
' block guarded by the _isLoaded value and seven blocks, each guarded by its own FeatureFlags
' group call. The method runs the blocks top to bottom in a fixed order, so controls in earlier
' blocks are cleared before later ones. Each block is decided on its own. The loaded state gates
' only the first block, each flag call gates only the block under it, and any mix of blocks may
' run in one call.
Partial Class EditorCheckForm
    Inherits CapaUtil.zFormBase

#Region "Métodos VB.NET"

    ''' <summary>
    ''' Has the standard event-handler shape (sender As Object, e As EventArgs), so it can be
    ''' attached to any event with that signature. Neither argument is read, so the result does not
    ''' depend on who raises it. Nothing is returned. The outcome is that each control named in a
    ''' block whose guard holds ends the call with Checked = False. Controls in a skipped block are
    ''' not touched by this method, so after a call some controls can still be checked.
    ''' </summary>
    Private Sub ClearAllChecks(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Only this first block of 78 controls depends on the loaded state. If _isLoaded is not
        ' True, these controls are left as they are, but the flag-guarded blocks below are still
        ' evaluated and may still run, since they sit outside this If. Example: with _isLoaded
        ' False and only group 2 enabled, just the 80 controls of that block are cleared.
        If _isLoaded = True Then
            ' Each assignment is a separate property set that completes before the next line
            ' starts. Any code that reacts to a control's Checked change therefore runs in
            ' between, in the order listed here, not after the whole block has finished.
            OptionCheck11.Checked = False
            OptionCheck10.Checked = False
            OptionCheck9.Checked = False
            OptionCheck8.Checked = False
            OptionCheck36.Checked = False
            OptionCheck7.Checked = False
            OptionCheck6.Checked = False
            OptionCheck5.Checked = False
            OptionCheck4.Checked = False
            OptionCheck3.Checked = False
            OptionCheck2.Checked = False
            OptionCheck1.Checked = False
            OptionCheck35.Checked = False
            OptionCheck42.Checked = False
            OptionCheck44.Checked = False
            ' OptionCheck and EditorCheck controls are mixed in this block. The name prefix does
            ' not decide which guard resets a control; only its position under an If does. Moving
            ' a line into another block changes the conditions under which that control is
            ' cleared.
            EditorCheck31.Checked = False
            EditorCheck62.Checked = False
            EditorCheck74.Checked = False
            EditorCheck80.Checked = False
            OptionCheck22.Checked = False
            OptionCheck21.Checked = False
            OptionCheck20.Checked = False
            OptionCheck19.Checked = False
            OptionCheck18.Checked = False
            OptionCheck17.Checked = False
            OptionCheck16.Checked = False
            OptionCheck15.Checked = False
            OptionCheck14.Checked = False
            OptionCheck13.Checked = False
            OptionCheck12.Checked = False
            OptionCheck34.Checked = False
            OptionCheck32.Checked = False
            OptionCheck41.Checked = False
            OptionCheck43.Checked = False
            OptionCheck46.Checked = False
            EditorCheck61.Checked = False
            EditorCheck70.Checked = False
            EditorCheck81.Checked = False
            EditorCheck092.Checked = False
            ' The order inside the block does not follow the numeric suffixes of the names. It
            ' matters only if clearing one control has effects that later lines depend on, so keep
            ' it when reordering.
            OptionCheck31.Checked = False
            EditorCheck464.Checked = False
            EditorCheck504.Checked = False
            EditorCheck554.Checked = False
            EditorCheck624.Checked = False
            OptionCheck30.Checked = False
            OptionCheck29.Checked = False
            OptionCheck28.Checked = False
            OptionCheck27.Checked = False
            OptionCheck26.Checked = False
            OptionCheck25.Checked = False
            OptionCheck24.Checked = False
            OptionCheck23.Checked = False
            OptionCheck33.Checked = False
            OptionCheck37.Checked = False
            OptionCheck38.Checked = False
            OptionCheck40.Checked = False
            OptionCheck45.Checked = False
            EditorCheck79.Checked = False
            EditorCheck042.Checked = False
            EditorCheck132.Checked = False
            EditorCheck162.Checked = False
            EditorCheck062.Checked = False
            OptionCheck39.Checked = False
            OptionCheck47.Checked = False
            EditorCheck67.Checked = False
            EditorCheck212.Checked = False
            EditorCheck202.Checked = False
            EditorCheck252.Checked = False
            EditorCheck242.Checked = False
            EditorCheck322.Checked = False
            EditorCheck374.Checked = False
            EditorCheck394.Checked = False
            EditorCheck694.Checked = False
            EditorCheck764.Checked = False
            EditorCheck834.Checked = False
            EditorCheck065.Checked = False
            EditorCheck115.Checked = False
            ' Last control of the loaded-state block. A control that should be cleared whenever
            ' _isLoaded is True, regardless of any feature flag, belongs in this block rather than
            ' in one of the groups below.
            EditorCheck185.Checked = False
        End If

        ' IsGroup1Enabled is called once per run of this method, and its result decides, for this
        ' block only, whether these 83 controls are cleared. A False result skips them and leaves
        ' their current state. A True result clears them even when _isLoaded is False. Example:
        ' loaded with group 1 on gives 78 + 83 = 161 controls cleared before group 2 is checked.
        If FeatureFlags.IsGroup1Enabled() Then
            ' Within this block the listed order is also fixed and independent of the name
            ' suffixes. All 83 assignments run back to back once the flag call has returned True.
            EditorCheck173.Checked = False
            EditorCheck163.Checked = False
            EditorCheck153.Checked = False
            EditorCheck143.Checked = False
            EditorCheck712.Checked = False
            EditorCheck133.Checked = False
            EditorCheck123.Checked = False
            EditorCheck113.Checked = False
            EditorCheck103.Checked = False
            EditorCheck093.Checked = False
            EditorCheck083.Checked = False
            EditorCheck073.Checked = False
            EditorCheck722.Checked = False
            EditorCheck652.Checked = False
            EditorCheck642.Checked = False
            EditorCheck592.Checked = False
            EditorCheck582.Checked = False
            EditorCheck542.Checked = False
            EditorCheck522.Checked = False
            EditorCheck492.Checked = False
            EditorCheck063.Checked = False
            EditorCheck053.Checked = False
            EditorCheck043.Checked = False
            EditorCheck033.Checked = False
            EditorCheck023.Checked = False
            EditorCheck013.Checked = False
            EditorCheck892.Checked = False
            EditorCheck882.Checked = False
            EditorCheck872.Checked = False
            EditorCheck862.Checked = False
            EditorCheck852.Checked = False
            EditorCheck742.Checked = False
            EditorCheck842.Checked = False
            EditorCheck662.Checked = False
            EditorCheck632.Checked = False
            EditorCheck622.Checked = False
            EditorCheck572.Checked = False
            EditorCheck552.Checked = False
            EditorCheck512.Checked = False
            EditorCheck452.Checked = False
            EditorCheck832.Checked = False
            EditorCheck474.Checked = False
            EditorCheck822.Checked = False
            EditorCheck812.Checked = False
            EditorCheck802.Checked = False
            EditorCheck792.Checked = False
            EditorCheck782.Checked = False
            EditorCheck772.Checked = False
            EditorCheck762.Checked = False
            EditorCheck752.Checked = False
            EditorCheck732.Checked = False
            EditorCheck702.Checked = False
            EditorCheck692.Checked = False
            EditorCheck672.Checked = False
            EditorCheck612.Checked = False
            EditorCheck532.Checked = False
            EditorCheck502.Checked = False
            EditorCheck472.Checked = False
            EditorCheck442.Checked = False
            EditorCheck432.Checked = False
            EditorCheck462.Checked = False
            EditorCheck682.Checked = False
            EditorCheck602.Checked = False
            EditorCheck562.Checked = False
            EditorCheck482.Checked = False
            EditorCheck422.Checked = False
            EditorCheck412.Checked = False
            EditorCheck402.Checked = False
            EditorCheck392.Checked = False
            EditorCheck382.Checked = False
            EditorCheck372.Checked = False
            EditorCheck362.Checked = False
            EditorCheck384.Checked = False
            EditorCheck404.Checked = False
            EditorCheck514.Checked = False
            EditorCheck564.Checked = False
            EditorCheck634.Checked = False
            EditorCheck704.Checked = False
            EditorCheck774.Checked = False
            EditorCheck844.Checked = False
            EditorCheck075.Checked = False
            EditorCheck125.Checked = False
            EditorCheck195.Checked = False
        End If

        ' The group 2 flag is read only after group 1's block has finished, so any effects of
        ' group 1's assignments have already happened when this call runs. Its 80 controls are
        ' cleared only on a True result, whatever groups 1 or the loaded state gave.
        If FeatureFlags.IsGroup2Enabled() Then
            EditorCheck813.Checked = False
            EditorCheck803.Checked = False
            EditorCheck793.Checked = False
            EditorCheck91.Checked = False
            EditorCheck473.Checked = False
            EditorCheck783.Checked = False
            EditorCheck773.Checked = False
            EditorCheck763.Checked = False
            EditorCheck753.Checked = False
            EditorCheck743.Checked = False
            EditorCheck733.Checked = False
            EditorCheck723.Checked = False
            EditorCheck483.Checked = False
            EditorCheck423.Checked = False
            EditorCheck413.Checked = False
            EditorCheck363.Checked = False
            EditorCheck353.Checked = False
            EditorCheck313.Checked = False
            EditorCheck293.Checked = False
            EditorCheck823.Checked = False
            EditorCheck833.Checked = False
            EditorCheck713.Checked = False
            EditorCheck703.Checked = False
            EditorCheck693.Checked = False
            EditorCheck683.Checked = False
            EditorCheck673.Checked = False
            EditorCheck663.Checked = False
            EditorCheck653.Checked = False
            EditorCheck643.Checked = False
            EditorCheck633.Checked = False
            EditorCheck623.Checked = False
            EditorCheck613.Checked = False
            EditorCheck503.Checked = False
            EditorCheck603.Checked = False
            EditorCheck433.Checked = False
            EditorCheck403.Checked = False
            EditorCheck393.Checked = False
            EditorCheck343.Checked = False
            EditorCheck323.Checked = False
            EditorCheck283.Checked = False
            EditorCheck253.Checked = False
            ' Names with a leading zero in the suffix, such as this one, are distinct controls
            ' from those without it. Each line here refers to exactly the control named, so two
            ' similar-looking names are two separate resets.
            EditorCheck015.Checked = False
            EditorCheck593.Checked = False
            EditorCheck494.Checked = False
            EditorCheck524.Checked = False
            EditorCheck574.Checked = False
            EditorCheck714.Checked = False
            EditorCheck784.Checked = False
            EditorCheck854.Checked = False
            EditorCheck025.Checked = False
            EditorCheck644.Checked = False
            EditorCheck583.Checked = False
            EditorCheck573.Checked = False
            EditorCheck563.Checked = False
            EditorCheck553.Checked = False
            EditorCheck543.Checked = False
            EditorCheck533.Checked = False
            EditorCheck523.Checked = False
            EditorCheck513.Checked = False
            EditorCheck493.Checked = False
            EditorCheck463.Checked = False
            EditorCheck443.Checked = False
            EditorCheck383.Checked = False
            EditorCheck303.Checked = False
            EditorCheck273.Checked = False
            EditorCheck243.Checked = False
            EditorCheck233.Checked = False
            EditorCheck263.Checked = False
            EditorCheck453.Checked = False
            EditorCheck373.Checked = False
            EditorCheck333.Checked = False
            EditorCheck223.Checked = False
            EditorCheck213.Checked = False
            EditorCheck203.Checked = False
            EditorCheck193.Checked = False
            EditorCheck183.Checked = False
            EditorCheck414.Checked = False
            EditorCheck085.Checked = False
            EditorCheck135.Checked = False
            EditorCheck205.Checked = False
        End If

        ' Group 3 governs 46 controls, again a mix of OptionCheck and EditorCheck names. The guard
        ' is independent of groups 1 and 2, so this block can run even when both of those were
        ' skipped.
        If FeatureFlags.IsGroup3Enabled() Then
            OptionCheck53.Checked = False
            OptionCheck52.Checked = False
            OptionCheck51.Checked = False
            OptionCheck50.Checked = False
            OptionCheck49.Checked = False
            OptionCheck48.Checked = False
            OptionCheck67.Checked = False
            OptionCheck66.Checked = False
            OptionCheck65.Checked = False
            OptionCheck64.Checked = False
            OptionCheck63.Checked = False
            OptionCheck60.Checked = False
            EditorCheck58.Checked = False
            EditorCheck71.Checked = False
            EditorCheck86.Checked = False
            EditorCheck525.Checked = False
            EditorCheck102.Checked = False
            EditorCheck172.Checked = False
            EditorCheck262.Checked = False
            EditorCheck843.Checked = False
            OptionCheck59.Checked = False
            OptionCheck58.Checked = False
            OptionCheck57.Checked = False
            OptionCheck56.Checked = False
            OptionCheck55.Checked = False
            OptionCheck54.Checked = False
            OptionCheck69.Checked = False
            OptionCheck68.Checked = False
            OptionCheck62.Checked = False
            OptionCheck61.Checked = False
            EditorCheck32.Checked = False
            EditorCheck68.Checked = False
            EditorCheck76.Checked = False
            EditorCheck87.Checked = False
            EditorCheck012.Checked = False
            EditorCheck152.Checked = False
            EditorCheck272.Checked = False
            EditorCheck332.Checked = False
            EditorCheck424.Checked = False
            EditorCheck584.Checked = False
            EditorCheck724.Checked = False
            EditorCheck794.Checked = False
            EditorCheck654.Checked = False
            EditorCheck864.Checked = False
            EditorCheck035.Checked = False
            EditorCheck145.Checked = False
        End If

        ' Group 4 clears 74 controls. Example: with _isLoaded True and only groups 3 and 4
        ' enabled, 78 + 46 + 74 = 198 controls end up unchecked. The controls listed under groups
        ' 1, 2, 5, 6 and 7 are not set by this call.
        If FeatureFlags.IsGroup4Enabled() Then
            EditorCheck16.Checked = False
            EditorCheck15.Checked = False
            EditorCheck105.Checked = False
            EditorCheck14.Checked = False
            EditorCheck13.Checked = False
            EditorCheck12.Checked = False
            EditorCheck11.Checked = False
            EditorCheck10.Checked = False
            EditorCheck09.Checked = False
            EditorCheck08.Checked = False
            EditorCheck07.Checked = False
            EditorCheck06.Checked = False
            EditorCheck05.Checked = False
            EditorCheck04.Checked = False
            EditorCheck59.Checked = False
            EditorCheck75.Checked = False
            EditorCheck82.Checked = False
            EditorCheck85.Checked = False
            EditorCheck072.Checked = False
            EditorCheck182.Checked = False
            EditorCheck292.Checked = False
            EditorCheck853.Checked = False
            EditorCheck01.Checked = False
            OptionCheck77.Checked = False
            OptionCheck76.Checked = False
            OptionCheck75.Checked = False
            OptionCheck74.Checked = False
            OptionCheck73.Checked = False
            OptionCheck72.Checked = False
            OptionCheck71.Checked = False
            OptionCheck70.Checked = False
            EditorCheck27.Checked = False
            EditorCheck26.Checked = False
            EditorCheck25.Checked = False
            EditorCheck484.Checked = False
            EditorCheck534.Checked = False
            EditorCheck594.Checked = False
            EditorCheck734.Checked = False
            EditorCheck804.Checked = False
            EditorCheck664.Checked = False
            EditorCheck24.Checked = False
            EditorCheck64.Checked = False
            EditorCheck72.Checked = False
            EditorCheck84.Checked = False
            EditorCheck022.Checked = False
            EditorCheck112.Checked = False
            EditorCheck232.Checked = False
            EditorCheck282.Checked = False
            EditorCheck434.Checked = False
            EditorCheck21.Checked = False
            EditorCheck20.Checked = False
            EditorCheck19.Checked = False
            EditorCheck18.Checked = False
            EditorCheck17.Checked = False
            EditorCheck30.Checked = False
            EditorCheck29.Checked = False
            EditorCheck28.Checked = False
            EditorCheck03.Checked = False
            EditorCheck02.Checked = False
            EditorCheck23.Checked = False
            EditorCheck22.Checked = False
            EditorCheck33.Checked = False
            EditorCheck63.Checked = False
            EditorCheck77.Checked = False
            EditorCheck83.Checked = False
            EditorCheck052.Checked = False
            EditorCheck142.Checked = False
            EditorCheck222.Checked = False
            EditorCheck342.Checked = False
            EditorCheck874.Checked = False
            EditorCheck90.Checked = False
            EditorCheck045.Checked = False
            EditorCheck155.Checked = False
            EditorCheck535.Checked = False
        End If

        ' Group 5 covers 49 controls and is evaluated after group 4 whether or not group 4 ran. No
        ' block's outcome alters whether a later flag function is called, so each of the seven
        ' flag calls happens on every run.
        If FeatureFlags.IsGroup5Enabled() Then
            EditorCheck50.Checked = False
            EditorCheck49.Checked = False
            EditorCheck48.Checked = False
            EditorCheck47.Checked = False
            EditorCheck46.Checked = False
            EditorCheck45.Checked = False
            EditorCheck44.Checked = False
            EditorCheck43.Checked = False
            EditorCheck42.Checked = False
            EditorCheck41.Checked = False
            EditorCheck40.Checked = False
            EditorCheck39.Checked = False
            EditorCheck60.Checked = False
            EditorCheck69.Checked = False
            EditorCheck78.Checked = False
            EditorCheck88.Checked = False
            EditorCheck082.Checked = False
            EditorCheck192.Checked = False
            EditorCheck302.Checked = False
            EditorCheck863.Checked = False
            EditorCheck444.Checked = False
            EditorCheck38.Checked = False
            EditorCheck37.Checked = False
            EditorCheck36.Checked = False
            EditorCheck35.Checked = False
            EditorCheck34.Checked = False
            EditorCheck52.Checked = False
            EditorCheck51.Checked = False
            EditorCheck56.Checked = False
            EditorCheck55.Checked = False
            EditorCheck54.Checked = False
            EditorCheck53.Checked = False
            EditorCheck57.Checked = False
            EditorCheck66.Checked = False
            EditorCheck65.Checked = False
            EditorCheck73.Checked = False
            EditorCheck89.Checked = False
            EditorCheck032.Checked = False
            EditorCheck122.Checked = False
            EditorCheck312.Checked = False
            EditorCheck352.Checked = False
            EditorCheck544.Checked = False
            EditorCheck604.Checked = False
            EditorCheck744.Checked = False
            EditorCheck814.Checked = False
            EditorCheck674.Checked = False
            EditorCheck883.Checked = False
            EditorCheck055.Checked = False
            EditorCheck165.Checked = False
        End If

        ' Group 6 holds 45 controls. Like the other blocks it has no Else branch, so a False flag
        ' does not set these controls to any value; it simply leaves them as they are.
        If FeatureFlags.IsGroup6Enabled() Then
            EditorCheck364.Checked = False
            EditorCheck354.Checked = False
            EditorCheck344.Checked = False
            EditorCheck334.Checked = False
            EditorCheck324.Checked = False
            EditorCheck314.Checked = False
            EditorCheck304.Checked = False
            EditorCheck294.Checked = False
            EditorCheck284.Checked = False
            EditorCheck274.Checked = False
            EditorCheck264.Checked = False
            EditorCheck254.Checked = False
            EditorCheck134.Checked = False
            EditorCheck124.Checked = False
            EditorCheck104.Checked = False
            EditorCheck084.Checked = False
            EditorCheck873.Checked = False
            EditorCheck054.Checked = False
            EditorCheck034.Checked = False
            EditorCheck014.Checked = False
            EditorCheck244.Checked = False
            EditorCheck234.Checked = False
            EditorCheck224.Checked = False
            EditorCheck214.Checked = False
            EditorCheck204.Checked = False
            EditorCheck194.Checked = False
            EditorCheck184.Checked = False
            EditorCheck174.Checked = False
            EditorCheck164.Checked = False
            EditorCheck154.Checked = False
            EditorCheck144.Checked = False
            EditorCheck114.Checked = False
            EditorCheck094.Checked = False
            EditorCheck074.Checked = False
            EditorCheck064.Checked = False
            EditorCheck044.Checked = False
            EditorCheck024.Checked = False
            EditorCheck454.Checked = False
            EditorCheck614.Checked = False
            EditorCheck684.Checked = False
            EditorCheck754.Checked = False
            EditorCheck824.Checked = False
            EditorCheck893.Checked = False
            EditorCheck095.Checked = False
            EditorCheck175.Checked = False
        End If

        ' Group 7 is the last and smallest block, with 31 controls. With _isLoaded True and all
        ' seven flags True, the method clears 78 + 83 + 80 + 46 + 74 + 49 + 45 + 31 = 486
        ' controls. With _isLoaded False and all flags False it sets none.
        If FeatureFlags.IsGroup7Enabled() Then
            EditorCheck515.Checked = False
            EditorCheck505.Checked = False
            EditorCheck495.Checked = False
            EditorCheck335.Checked = False
            EditorCheck485.Checked = False
            EditorCheck475.Checked = False
            EditorCheck315.Checked = False
            EditorCheck295.Checked = False
            EditorCheck325.Checked = False
            EditorCheck455.Checked = False
            EditorCheck445.Checked = False
            EditorCheck365.Checked = False
            EditorCheck355.Checked = False
            EditorCheck465.Checked = False
            EditorCheck345.Checked = False
            EditorCheck265.Checked = False
            EditorCheck275.Checked = False
            EditorCheck385.Checked = False
            EditorCheck425.Checked = False
            EditorCheck215.Checked = False
            EditorCheck255.Checked = False
            EditorCheck415.Checked = False
            EditorCheck285.Checked = False
            EditorCheck305.Checked = False
            EditorCheck245.Checked = False
            EditorCheck405.Checked = False
            EditorCheck395.Checked = False
            EditorCheck375.Checked = False
            EditorCheck235.Checked = False
            EditorCheck225.Checked = False
            ' Final assignment of the method. Nothing runs after the group blocks, so a further
            ' group of controls to be reset on the same call would need its own guarded block
            ' placed after this one.
            EditorCheck435.Checked = False
        End If

    End Sub

#End Region

End Class
