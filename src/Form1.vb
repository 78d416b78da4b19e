''' <summary>
''' Builds a price quote from a number, a chosen model and ticked options. Changing NumericUpDown1
''' refills ComboBox1 with the model codes whose band covers the value. Committing a model shows the
''' option groups, unticks every option, zeroes the six group totals and then loads that model's
''' option prices into GlobalVariables. Each option checkbox adds its price to its group's total
''' when ticked and subtracts it when unticked, writing the new total into the group's caption.
''' BtnCalc adds the six totals into Label3. The handlers share state only through the Shared fields
''' of GlobalVariables and the controls themselves.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds the state shared by the event handlers: one price per priced checkbox and one running
    ''' total per option group. Because every field is Shared there is a single copy for the whole
    ''' program, not one per Form1 instance. Each field starts at 0 until
    ''' ComboBox1_SelectionChangeCommitted or a checkbox handler writes it.
    ''' </summary>
    Public Class GlobalVariables
        ''' <summary>
        ''' Option prices are set only in ComboBox1_SelectionChangeCommitted and read by the
        ''' CheckedChanged handlers. They must not change while an option is ticked, or unticking it
        ''' would subtract a different amount than was added.
        ''' </summary>
        Public Shared fanFc As Integer
        ''' <summary>
        ''' fanBc, fanPlen and fanProp, with fanFc above, are the four prices summed into g1 by the
        ''' fan checkboxes; every named model sets the four to 100, 200, 300 and 400.
        ''' </summary>
        Public Shared fanBc As Integer
        Public Shared fanPlen As Integer
        Public Shared fanProp As Integer

        ''' <summary>
        ''' Heat prices added into g2 by cbheatdir, cbheatind and cbheatele. Every model branch sets
        ''' all three to 0, so ticking a heat option leaves g2 unchanged.
        ''' </summary>
        Public Shared heatDir As Integer
        Public Shared heatInd As Integer
        Public Shared heatEle As Integer

        ''' <summary>
        ''' Filter/damper prices feeding g3: fdV is read by cbfbv_CheckedChanged and fdF by
        ''' cbfdf_CheckedChanged. Both are 0 for every model.
        ''' </summary>
        Public Shared fdV As Integer
        Public Shared fdF As Integer

        ''' <summary>
        ''' Inlet module prices feeding g4, read by cbimlp, cbimh and cbimec in that order; 0 for
        ''' every model.
        ''' </summary>
        Public Shared imlp As Integer
        Public Shared imh As Integer
        Public Shared imec As Integer

        ''' <summary>
        ''' Mixbox prices feeding g5: mxbet is paired with cbmxet and mxb2 with cbmx2.
        ''' </summary>
        Public Shared mxbet As Integer
        Public Shared mxb2 As Integer

        ''' <summary>
        ''' chr is added by cbHR and cff by cbFF; both go into g6, the same total as the three
        ''' prices below.
        ''' </summary>
        Public Shared chr As Integer
        Public Shared cff As Integer

        ''' <summary>
        ''' ccdx, cchw and cccw are read by cbccdx, cbcchw and cbcccw and also go into g6, so g6
        ''' collects five options in all.
        ''' </summary>
        Public Shared ccdx As Integer
        Public Shared cchw As Integer
        Public Shared cccw As Integer

        ''' <summary>
        ''' Running totals, one per group: g1 fan, g2 heat, g3 filter/damper, g4 inlet module, g5
        ''' mixbox, g6 custom. Each equals the sum of the prices of the ticked boxes in its group,
        ''' because every tick adds and every untick subtracts the same price field. Only the commit
        ''' handler sets them back to 0.
        ''' </summary>
        Public Shared g1 As Integer
        Public Shared g2 As Integer
        Public Shared g3 As Integer
        Public Shared g4 As Integer
        Public Shared g5 As Integer
        Public Shared g6 As Integer

        Public Shared gt As Integer

    End Class

    ''' <summary>
    ''' Hides all seven groups at start, so no option can be ticked before a model is committed.
    ''' GroupBox1 to GroupBox6 reappear in ComboBox1_SelectionChangeCommitted; GroupBox7 is shown
    ''' only by cbCoil_CheckedChanged.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        GroupBox1.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        GroupBox6.Hide()
        GroupBox7.Hide()
    End Sub

    ''' <summary>
    ''' Rebuilds the model list for the current value. The If/ElseIf chain stops at the first true
    ''' test, and each band is open at its lower end and closed at its upper end, so a value exactly
    ''' on a boundary goes to the lower band: 3000 lists BMA109 and BMA112, while 3001 lists BMA112
    ''' and BMA115. Prices, ticks and the g totals are not touched here; they change only when the
    ''' user commits a model.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' Clearing first stops items from piling up across changes and also drops the current
        ' selection, so the user must pick a model again from the new list.
        ComboBox1.Items.Clear()
        If NumericUpDown1.Value <= 1600 Then
            ' Covers every value up to 1600, including the control's minimum.
            ComboBox1.Items.Add("BMA109")
        ElseIf NumericUpDown1.Value > 1600 And NumericUpDown1.Value <= 1800 Then
            ' Reached for values above 1600 up to 1800, such as 1700. Value is a Decimal, so
            ' 1600.5 would also land here if the control allows decimals.
            ComboBox1.Items.Add("BMA109")
        ElseIf NumericUpDown1.Value > 1800 And NumericUpDown1.Value <= 2000 Then
            ComboBox1.Items.Add("BMA109")
        ElseIf NumericUpDown1.Value > 2000 And NumericUpDown1.Value <= 2500 Then
            ComboBox1.Items.Add("BMA109")
        ElseIf NumericUpDown1.Value > 2500 And NumericUpDown1.Value <= 3000 Then
            ' Bands share models with their neighbours: BMA109 carries over from the lower bands
            ' and BMA112 first appears here.
            ComboBox1.Items.Add("BMA109")
            ComboBox1.Items.Add("BMA112")
        ElseIf NumericUpDown1.Value > 3000 And NumericUpDown1.Value <= 4000 Then
            ' From 3001 to 4500 the list is BMA112 and BMA115; BMA109 is no longer offered above
            ' 3000.
            ComboBox1.Items.Add("BMA112")
            ComboBox1.Items.Add("BMA115")
        ElseIf NumericUpDown1.Value > 4000 And NumericUpDown1.Value <= 4500 Then
            ComboBox1.Items.Add("BMA112")
            ComboBox1.Items.Add("BMA115")
        ElseIf NumericUpDown1.Value > 4500 And NumericUpDown1.Value <= 5000 Then
            ' From 4501 BMA112 drops out and BMA118 joins.
            ComboBox1.Items.Add("BMA115")
            ComboBox1.Items.Add("BMA118")
        ElseIf NumericUpDown1.Value > 5000 And NumericUpDown1.Value <= 5500 Then
            ComboBox1.Items.Add("BMA115")
            ComboBox1.Items.Add("BMA118")
        ElseIf NumericUpDown1.Value > 5500 And NumericUpDown1.Value <= 6000 Then
            ComboBox1.Items.Add("BMA115")
            ComboBox1.Items.Add("BMA118")
        ElseIf NumericUpDown1.Value > 6000 And NumericUpDown1.Value <= 6500 Then
            ' From 6001 up to 8000 three models are offered; the order of the Add calls is the
            ' order shown in the drop-down.
            ComboBox1.Items.Add("BMA115")
            ComboBox1.Items.Add("BMA118")
            ComboBox1.Items.Add("BMA120")
        ElseIf NumericUpDown1.Value > 6500 And NumericUpDown1.Value <= 7000 Then
            ComboBox1.Items.Add("BMA115")
            ComboBox1.Items.Add("BMA118")
            ComboBox1.Items.Add("BMA120")
        ElseIf NumericUpDown1.Value > 7000 And NumericUpDown1.Value <= 8000 Then
            ComboBox1.Items.Add("BMA115")
            ComboBox1.Items.Add("BMA118")
            ComboBox1.Items.Add("BMA120")
        ElseIf NumericUpDown1.Value > 8000 And NumericUpDown1.Value <= 9000 Then
            ' Above 8000 BMA115 drops out and BMA215 appears.
            ComboBox1.Items.Add("BMA118")
            ComboBox1.Items.Add("BMA120")
            ComboBox1.Items.Add("BMA215")
        ElseIf NumericUpDown1.Value > 9000 And NumericUpDown1.Value <= 10000 Then
            ComboBox1.Items.Add("BMA118")
            ComboBox1.Items.Add("BMA120")
            ComboBox1.Items.Add("BMA215")
        ElseIf NumericUpDown1.Value > 10000 And NumericUpDown1.Value <= 12000 Then
            ' A value of 11000 lands here and offers four models.
            ComboBox1.Items.Add("BMA118")
            ComboBox1.Items.Add("BMA120")
            ComboBox1.Items.Add("BMA215")
            ComboBox1.Items.Add("BMA218")
        ElseIf NumericUpDown1.Value > 12000 And NumericUpDown1.Value <= 14000 Then
            ComboBox1.Items.Add("BMA120")
            ComboBox1.Items.Add("BMA122")
            ComboBox1.Items.Add("BMA215")
            ComboBox1.Items.Add("BMA218")
        ElseIf NumericUpDown1.Value > 14000 And NumericUpDown1.Value <= 17000 Then
            ComboBox1.Items.Add("BMA120")
            ComboBox1.Items.Add("BMA122")
            ComboBox1.Items.Add("BMA125")
            ComboBox1.Items.Add("BMA218")
        ElseIf NumericUpDown1.Value > 17000 And NumericUpDown1.Value <= 19000 Then
            ComboBox1.Items.Add("BMA122")
            ComboBox1.Items.Add("BMA125")
            ComboBox1.Items.Add("BMA218")
        ElseIf NumericUpDown1.Value > 19000 And NumericUpDown1.Value <= 20000 Then
            ComboBox1.Items.Add("BMA122")
            ComboBox1.Items.Add("BMA125")
            ComboBox1.Items.Add("BMA218")
        ElseIf NumericUpDown1.Value > 20000 And NumericUpDown1.Value <= 22000 Then
            ' 20001 to 22000 offers four models; the next band, up to 25000, swaps BMA218 for
            ' BMA222.
            ComboBox1.Items.Add("BMA125")
            ComboBox1.Items.Add("BMA127")
            ComboBox1.Items.Add("BMA218")
            ComboBox1.Items.Add("BMA220")
        ElseIf NumericUpDown1.Value > 22000 And NumericUpDown1.Value <= 25000 Then
            ComboBox1.Items.Add("BMA125")
            ComboBox1.Items.Add("BMA127")
            ComboBox1.Items.Add("BMA220")
            ComboBox1.Items.Add("BMA222")
        ElseIf NumericUpDown1.Value > 25000 And NumericUpDown1.Value <= 28000 Then
            ' Between 25001 and 28000 only two models are offered, fewer than the bands on either
            ' side.
            ComboBox1.Items.Add("BMA127")
            ComboBox1.Items.Add("BMA222")
        ElseIf NumericUpDown1.Value > 28000 And NumericUpDown1.Value <= 30000 Then
            ComboBox1.Items.Add("BMA127")
            ComboBox1.Items.Add("BMA130")
            ComboBox1.Items.Add("BMA133")
            ComboBox1.Items.Add("BMA222")
        ElseIf NumericUpDown1.Value > 30000 And NumericUpDown1.Value <= 32000 Then
            ' From 30001 up to 40000 the list has five choices, the longest in the chain.
            ComboBox1.Items.Add("BMA130")
            ComboBox1.Items.Add("BMA133")
            ComboBox1.Items.Add("BMA136")
            ComboBox1.Items.Add("BMA225")
            ComboBox1.Items.Add("BMA227")
        ElseIf NumericUpDown1.Value > 32000 And NumericUpDown1.Value <= 35000 Then
            ComboBox1.Items.Add("BMA130")
            ComboBox1.Items.Add("BMA133")
            ComboBox1.Items.Add("BMA136")
            ComboBox1.Items.Add("BMA225")
            ComboBox1.Items.Add("BMA227")
        ElseIf NumericUpDown1.Value > 35000 And NumericUpDown1.Value <= 40000 Then
            ComboBox1.Items.Add("BMA130")
            ComboBox1.Items.Add("BMA133")
            ComboBox1.Items.Add("BMA136")
            ComboBox1.Items.Add("BMA225")
            ComboBox1.Items.Add("BMA227")
        ElseIf NumericUpDown1.Value > 40000 And NumericUpDown1.Value <= 45000 Then
            ComboBox1.Items.Add("BMA133")
            ComboBox1.Items.Add("BMA136")
            ComboBox1.Items.Add("BMA225")
            ComboBox1.Items.Add("BMA227")
        ElseIf NumericUpDown1.Value > 45000 And NumericUpDown1.Value <= 50000 Then
            ' Above 45000 the list shrinks to three models, and from 55001 to 60000 to two.
            ComboBox1.Items.Add("BMA136")
            ComboBox1.Items.Add("BMA227")
            ComboBox1.Items.Add("BMA230")
        ElseIf NumericUpDown1.Value > 50000 And NumericUpDown1.Value <= 55000 Then
            ComboBox1.Items.Add("BMA136")
            ComboBox1.Items.Add("BMA227")
            ComboBox1.Items.Add("BMA230")
        ElseIf NumericUpDown1.Value > 55000 And NumericUpDown1.Value <= 60000 Then
            ComboBox1.Items.Add("BMA227")
            ComboBox1.Items.Add("BMA230")
        ElseIf NumericUpDown1.Value > 60000 And NumericUpDown1.Value <= 70000 Then
            ' 60001 to 70000 offers BMA230 and BMA233; BMA236 joins from 70001.
            ComboBox1.Items.Add("BMA230")
            ComboBox1.Items.Add("BMA233")
        ElseIf NumericUpDown1.Value > 70000 And NumericUpDown1.Value <= 75000 Then
            ComboBox1.Items.Add("BMA230")
            ComboBox1.Items.Add("BMA233")
            ComboBox1.Items.Add("BMA236")
        ElseIf NumericUpDown1.Value > 75000 And NumericUpDown1.Value <= 80000 Then
            ComboBox1.Items.Add("BMA233")
            ComboBox1.Items.Add("BMA236")
        ElseIf NumericUpDown1.Value > 80000 And NumericUpDown1.Value <= 90000 Then
            ComboBox1.Items.Add("BMA233")
            ComboBox1.Items.Add("BMA236")
        ElseIf NumericUpDown1.Value > 90000 And NumericUpDown1.Value <= 105000 Then
            ' From 90001 to 105000 a single model is offered, so the drop-down holds one item.
            ComboBox1.Items.Add("BMA236")
        ElseIf NumericUpDown1.Value > 105000 And NumericUpDown1.Value <= 140000 Then
            ' BMA330 has no matching branch in ComboBox1_SelectionChangeCommitted, so committing
            ' it reaches the final Else and sets every option price to 0.
            ComboBox1.Items.Add("BMA330")
        ElseIf NumericUpDown1.Value > 140000 Then
            ' This last band has no upper limit, so any value above 140000 offers only BMA336,
            ' which like BMA330 falls to the Else branch when committed.
            ComboBox1.Items.Add("BMA336")
        End If

    End Sub

    ''' <summary>
    ''' Runs when the user commits a choice in ComboBox1; SelectionChangeCommitted is raised by user
    ''' selection, not by Items.Clear, so refilling the list in NumericUpDown1_ValueChanged does not
    ''' reach here. The order matters: boxes are unticked while GlobalVariables still holds the
    ''' previous model's prices, so each untick subtracts exactly what its tick added; the totals
    ''' are then set to 0, and only after that are the new prices loaded.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBox1.SelectionChangeCommitted
        ' Shows the six priced groups; GroupBox7 stays under the control of cbCoil.
        GroupBox1.Show()
        GroupBox2.Show()
        GroupBox3.Show()
        GroupBox4.Show()
        GroupBox5.Show()
        GroupBox6.Show()

        ' Setting Checked to False raises CheckedChanged only for a box that was ticked, so only
        ' previously ticked options run their handlers, each subtracting its old price from g1 and
        ' rewriting GroupBox1's caption.
        cbfanFc.Checked = False
        cbFanBc.Checked = False
        cbFanPlen.Checked = False
        cbfanProp.Checked = False

        ' Heat boxes: any that were ticked subtract from g2 and rewrite GroupBox2's caption.
        cbheatdir.Checked = False
        cbheatind.Checked = False
        cbheatele.Checked = False

        ' cbfdf and cbfbv are unticked in the same pass, taking fdF and fdV back out of g3.
        cbfdf.Checked = False
        cbfbv.Checked = False

        ' Inlet module boxes: their handlers subtract imlp, imh and imec from g4.
        cbimlp.Checked = False
        cbimh.Checked = False
        cbimec.Checked = False

        ' Mixbox boxes: unticking takes mxbet and mxb2 back out of g5.
        cbmxet.Checked = False
        cbmx2.Checked = False

        ' cbHR and cbFF subtract from g6; cbCoil has no price, and unticking it hides GroupBox7
        ' through cbCoil_CheckedChanged.
        cbHR.Checked = False
        cbFF.Checked = False
        cbCoil.Checked = False

        ' The remaining custom options; their handlers also subtract from g6.
        cbccdx.Checked = False
        cbcchw.Checked = False
        cbcccw.Checked = False

        ' Zeroes every group total so the new model starts from nothing. The captions are not
        ' rewritten here; each keeps the text its last handler wrote, or its designer text if none
        ' ran.
        GlobalVariables.g1 = 0
        GlobalVariables.g2 = 0
        GlobalVariables.g3 = 0
        GlobalVariables.g4 = 0
        GlobalVariables.g5 = 0
        GlobalVariables.g6 = 0

        ' SelectedItem is an Object compared against a string, so the branch is picked by the
        ' item's text. Each branch assigns all nineteen prices, so nothing carries over from the
        ' previous model. Every named branch from BMA109 to BMA236 loads the same figures: the
        ' four fan options cost 100, 200, 300 and 400 and every other option costs 0. For example,
        ' after committing BMA118 and ticking cbFanBc, g1 becomes 0 + 200 and GroupBox1 reads "Fan
        ' - $200".
        If ComboBox1.SelectedItem = "BMA109" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            ' All non-fan prices are 0 for this model, so ticking those options adds nothing to g2
            ' through g6.
            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA112" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA115" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA118" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA120" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA122" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA125" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0

        ElseIf ComboBox1.SelectedItem = "BMA127" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA130" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA133" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0

        ElseIf ComboBox1.SelectedItem = "BMA136" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA215" Then
            ' BMA215 through BMA236 load the same figures as the models above.
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA218" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA220" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA222" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA225" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA227" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA230" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA233" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        ElseIf ComboBox1.SelectedItem = "BMA236" Then
            GlobalVariables.fanFc = 100
            GlobalVariables.fanBc = 200
            GlobalVariables.fanPlen = 300
            GlobalVariables.fanProp = 400

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        Else
            ' Reached by BMA330, BMA336 and any item not named above: all nineteen prices become
            ' 0, so every tick leaves its group total at 0.
            GlobalVariables.fanFc = 0
            GlobalVariables.fanBc = 0
            GlobalVariables.fanPlen = 0
            GlobalVariables.fanProp = 0

            GlobalVariables.heatDir = 0
            GlobalVariables.heatInd = 0
            GlobalVariables.heatEle = 0

            GlobalVariables.fdV = 0
            GlobalVariables.fdF = 0

            GlobalVariables.imlp = 0
            GlobalVariables.imh = 0
            GlobalVariables.imec = 0

            GlobalVariables.mxbet = 0
            GlobalVariables.mxb2 = 0

            GlobalVariables.chr = 0
            GlobalVariables.cff = 0

            GlobalVariables.ccdx = 0
            GlobalVariables.cchw = 0
            GlobalVariables.cccw = 0
        End If

    End Sub

    ''' <summary>
    ''' Shows GroupBox7 while cbCoil is ticked and hides it when unticked. It changes no price or
    ''' total, so it has no effect on Label3.
    ''' </summary>
    Private Sub cbCoil_CheckedChanged(sender As Object, e As EventArgs) Handles cbCoil.CheckedChanged
        If cbCoil.Checked = True Then
            GroupBox7.Show()
        Else
            GroupBox7.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Adds fanFc to g1 on tick and subtracts it on untick, then writes g1 into GroupBox1's
    ''' caption. With any named model, ticking cbfanFc and cbFanPlen gives 100 + 300 = 400 and the
    ''' caption "Fan - $400"; unticking cbfanFc brings it back to 300. Both branches rewrite the
    ''' caption, so it shows g1 after every change.
    ''' </summary>
    Private Sub cbfanFc_CheckedChanged(sender As Object, e As EventArgs) Handles cbfanFc.CheckedChanged
        If cbfanFc.Checked = True Then
            ' g1 is 0 right after a commit, so the first fan tick makes it exactly that option's
            ' price.
            GlobalVariables.g1 = GlobalVariables.g1 + GlobalVariables.fanFc
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        Else
            GlobalVariables.g1 = GlobalVariables.g1 - GlobalVariables.fanFc
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        End If
    End Sub

    ''' <summary>
    ''' Same add-on-tick, subtract-on-untick pattern with fanBc. All four fan handlers share g1, so
    ''' the caption shows the sum of every ticked fan option, not just this one.
    ''' </summary>
    Private Sub cbFanBc_CheckedChanged(sender As Object, e As EventArgs) Handles cbFanBc.CheckedChanged
        If cbFanBc.Checked = True Then
            GlobalVariables.g1 = GlobalVariables.g1 + GlobalVariables.fanBc
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        Else
            GlobalVariables.g1 = GlobalVariables.g1 - GlobalVariables.fanBc
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        End If
    End Sub

    ''' <summary>
    ''' Uses fanPlen, 300 for every named model.
    ''' </summary>
    Private Sub cbFanPlen_CheckedChanged(sender As Object, e As EventArgs) Handles cbFanPlen.CheckedChanged
        If cbFanPlen.Checked = True Then
            GlobalVariables.g1 = GlobalVariables.g1 + GlobalVariables.fanPlen
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        Else
            GlobalVariables.g1 = GlobalVariables.g1 - GlobalVariables.fanPlen
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        End If
    End Sub

    ''' <summary>
    ''' Ticking all four fan options gives 100 + 200 + 300 + 400 = 1000 in g1 and the caption "Fan -
    ''' $1000".
    ''' </summary>
    Private Sub cbfanProp_CheckedChanged(sender As Object, e As EventArgs) Handles cbfanProp.CheckedChanged
        If cbfanProp.Checked = True Then
            GlobalVariables.g1 = GlobalVariables.g1 + GlobalVariables.fanProp
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        Else
            GlobalVariables.g1 = GlobalVariables.g1 - GlobalVariables.fanProp
            GroupBox1.Text = "Fan - $" & GlobalVariables.g1
        End If
    End Sub

    ''' <summary>
    ''' Heat handlers accumulate into g2 and GroupBox2's caption. With every loaded heat price at 0,
    ''' a tick shows "Heat - $0".
    ''' </summary>
    Private Sub cbheatdir_CheckedChanged(sender As Object, e As EventArgs) Handles cbheatdir.CheckedChanged
        If cbheatdir.Checked = True Then
            GlobalVariables.g2 = GlobalVariables.g2 + GlobalVariables.heatDir
            GroupBox2.Text = "Heat - $" & GlobalVariables.g2
        Else
            ' Unticking subtracts heatDir, which every named model sets to 0, so g2 stays at 0.
            GlobalVariables.g2 = GlobalVariables.g2 - GlobalVariables.heatDir
            GroupBox2.Text = "Heat - $" & GlobalVariables.g2
        End If
    End Sub

    ''' <summary>
    ''' cbheatind adds heatInd into the same g2 total.
    ''' </summary>
    Private Sub cbheatind_CheckedChanged(sender As Object, e As EventArgs) Handles cbheatind.CheckedChanged
        If cbheatind.Checked = True Then
            GlobalVariables.g2 = GlobalVariables.g2 + GlobalVariables.heatInd
            GroupBox2.Text = "Heat - $" & GlobalVariables.g2
        Else
            GlobalVariables.g2 = GlobalVariables.g2 - GlobalVariables.heatInd
            GroupBox2.Text = "Heat - $" & GlobalVariables.g2
        End If
    End Sub

    ''' <summary>
    ''' cbheatele adds heatEle into g2; ticking all three heat options still leaves g2 at 0 for
    ''' every model.
    ''' </summary>
    Private Sub cbheatele_CheckedChanged(sender As Object, e As EventArgs) Handles cbheatele.CheckedChanged
        If cbheatele.Checked = True Then
            GlobalVariables.g2 = GlobalVariables.g2 + GlobalVariables.heatEle
            GroupBox2.Text = "Heat - $" & GlobalVariables.g2
        Else
            GlobalVariables.g2 = GlobalVariables.g2 - GlobalVariables.heatEle
            GroupBox2.Text = "Heat - $" & GlobalVariables.g2
        End If
    End Sub

    ''' <summary>
    ''' cbfbv adds fdV into g3, the total it shares with cbfdf.
    ''' </summary>
    Private Sub cbfbv_CheckedChanged(sender As Object, e As EventArgs) Handles cbfbv.CheckedChanged
        If cbfbv.Checked = True Then
            GlobalVariables.g3 = GlobalVariables.g3 + GlobalVariables.fdV
            GroupBox3.Text = "Filter/Damper - $" & GlobalVariables.g3
        Else
            GlobalVariables.g3 = GlobalVariables.g3 - GlobalVariables.fdV
            GroupBox3.Text = "Filter/Damper - $" & GlobalVariables.g3
        End If
    End Sub

    ''' <summary>
    ''' cbfdf adds fdF into g3; with both filter/damper options ticked g3 is fdV + fdF, which is 0
    ''' for every model.
    ''' </summary>
    Private Sub cbfdf_CheckedChanged(sender As Object, e As EventArgs) Handles cbfdf.CheckedChanged
        If cbfdf.Checked = True Then
            GlobalVariables.g3 = GlobalVariables.g3 + GlobalVariables.fdF
            GroupBox3.Text = "Filter/Damper - $" & GlobalVariables.g3
        Else
            GlobalVariables.g3 = GlobalVariables.g3 - GlobalVariables.fdF
            GroupBox3.Text = "Filter/Damper - $" & GlobalVariables.g3
        End If
    End Sub

    ''' <summary>
    ''' Inlet module handlers share g4 and GroupBox4's caption; imlp is used here, imh and imec
    ''' below.
    ''' </summary>
    Private Sub cbimlp_CheckedChanged(sender As Object, e As EventArgs) Handles cbimlp.CheckedChanged
        If cbimlp.Checked = True Then
            GlobalVariables.g4 = GlobalVariables.g4 + GlobalVariables.imlp
            GroupBox4.Text = "Inlet Module - $" & GlobalVariables.g4
        Else
            GlobalVariables.g4 = GlobalVariables.g4 - GlobalVariables.imlp
            GroupBox4.Text = "Inlet Module - $" & GlobalVariables.g4
        End If
    End Sub

    ''' <summary>
    ''' cbimh adds imh into g4.
    ''' </summary>
    Private Sub cbimh_CheckedChanged(sender As Object, e As EventArgs) Handles cbimh.CheckedChanged
        If cbimh.Checked = True Then
            GlobalVariables.g4 = GlobalVariables.g4 + GlobalVariables.imh
            GroupBox4.Text = "Inlet Module - $" & GlobalVariables.g4
        Else
            GlobalVariables.g4 = GlobalVariables.g4 - GlobalVariables.imh
            GroupBox4.Text = "Inlet Module - $" & GlobalVariables.g4
        End If
    End Sub

    ''' <summary>
    ''' cbimec adds imec into g4; ticking all three inlet options still leaves g4 at 0 for every
    ''' model.
    ''' </summary>
    Private Sub cbimec_CheckedChanged(sender As Object, e As EventArgs) Handles cbimec.CheckedChanged
        If cbimec.Checked = True Then
            GlobalVariables.g4 = GlobalVariables.g4 + GlobalVariables.imec
            GroupBox4.Text = "Inlet Module - $" & GlobalVariables.g4
        Else
            GlobalVariables.g4 = GlobalVariables.g4 - GlobalVariables.imec
            GroupBox4.Text = "Inlet Module - $" & GlobalVariables.g4
        End If
    End Sub

    ''' <summary>
    ''' cbmxet adds mxbet into g5; cbmx2 below adds mxb2 into the same total.
    ''' </summary>
    Private Sub cbmxet_CheckedChanged(sender As Object, e As EventArgs) Handles cbmxet.CheckedChanged
        If cbmxet.Checked = True Then
            GlobalVariables.g5 = GlobalVariables.g5 + GlobalVariables.mxbet
            GroupBox5.Text = "Mixbox - $" & GlobalVariables.g5
        Else
            GlobalVariables.g5 = GlobalVariables.g5 - GlobalVariables.mxbet
            GroupBox5.Text = "Mixbox - $" & GlobalVariables.g5
        End If
    End Sub

    ''' <summary>
    ''' cbmx2 adds mxb2 into g5, so GroupBox5's caption shows the sum of both mixbox options.
    ''' </summary>
    Private Sub cbmx2_CheckedChanged(sender As Object, e As EventArgs) Handles cbmx2.CheckedChanged
        If cbmx2.Checked = True Then
            GlobalVariables.g5 = GlobalVariables.g5 + GlobalVariables.mxb2
            GroupBox5.Text = "Mixbox - $" & GlobalVariables.g5
        Else
            GlobalVariables.g5 = GlobalVariables.g5 - GlobalVariables.mxb2
            GroupBox5.Text = "Mixbox - $" & GlobalVariables.g5
        End If
    End Sub

    ''' <summary>
    ''' Five handlers, cbHR, cbFF, cbccdx, cbcchw and cbcccw, all add into g6 and write GroupBox6's
    ''' caption, so that caption shows the sum of all five. cbHR uses chr.
    ''' </summary>
    Private Sub cbHR_CheckedChanged(sender As Object, e As EventArgs) Handles cbHR.CheckedChanged
        If cbHR.Checked = True Then
            GlobalVariables.g6 = GlobalVariables.g6 + GlobalVariables.chr
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        Else
            GlobalVariables.g6 = GlobalVariables.g6 - GlobalVariables.chr
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        End If
    End Sub

    ''' <summary>
    ''' cbFF uses cff.
    ''' </summary>
    Private Sub cbFF_CheckedChanged(sender As Object, e As EventArgs) Handles cbFF.CheckedChanged
        If cbFF.Checked = True Then
            GlobalVariables.g6 = GlobalVariables.g6 + GlobalVariables.cff
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        Else
            GlobalVariables.g6 = GlobalVariables.g6 - GlobalVariables.cff
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        End If
    End Sub

    ''' <summary>
    ''' cbccdx adds ccdx into g6.
    ''' </summary>
    Private Sub cbccdx_CheckedChanged(sender As Object, e As EventArgs) Handles cbccdx.CheckedChanged
        If cbccdx.Checked = True Then
            GlobalVariables.g6 = GlobalVariables.g6 + GlobalVariables.ccdx
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        Else
            GlobalVariables.g6 = GlobalVariables.g6 - GlobalVariables.ccdx
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        End If
    End Sub

    ''' <summary>
    ''' cbcchw adds cchw into g6.
    ''' </summary>
    Private Sub cbcchw_CheckedChanged(sender As Object, e As EventArgs) Handles cbcchw.CheckedChanged
        If cbcchw.Checked = True Then
            GlobalVariables.g6 = GlobalVariables.g6 + GlobalVariables.cchw
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        Else
            GlobalVariables.g6 = GlobalVariables.g6 - GlobalVariables.cchw
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        End If
    End Sub

    ''' <summary>
    ''' cbcccw adds cccw into g6; with all five custom options ticked under any model, g6 stays 0.
    ''' </summary>
    Private Sub cbcccw_CheckedChanged(sender As Object, e As EventArgs) Handles cbcccw.CheckedChanged
        If cbcccw.Checked = True Then
            GlobalVariables.g6 = GlobalVariables.g6 + GlobalVariables.cccw
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        Else
            GlobalVariables.g6 = GlobalVariables.g6 - GlobalVariables.cccw
            GroupBox6.Text = "Custom - $" & GlobalVariables.g6
        End If
    End Sub

    ''' <summary>
    ''' Sums the six group totals into Label3. In Visual Basic + binds tighter than &amp;, so the
    ''' totals are added as integers before the text is joined: with g1 = 400 and the rest 0 the
    ''' label reads "Totals: $400". The label changes only when the button is clicked, so ticks made
    ''' afterwards are not shown until the next click; before any model is committed every total is
    ''' still 0.
    ''' </summary>
    Private Sub BtnCalc_Click(sender As Object, e As EventArgs) Handles BtnCalc.Click
        Label3.Text = "Totals: $" & GlobalVariables.g1 + GlobalVariables.g2 + GlobalVariables.g3 + GlobalVariables.g4 + GlobalVariables.g5 + GlobalVariables.g6
    End Sub
End Class
