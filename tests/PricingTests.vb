''' <summary>
''' Drives the Pricing window as a user does: enter an airflow, pick a model, tick options and
''' press Finalize!. The tests share Form1.GlobalVariables, so they stay in this one class, which
''' xunit runs one test at a time.
''' </summary>
Public Class PricingTests

    ''' <summary>
    ''' Show() is needed because a WinForms control's Visible reads False while its parent form is
    ''' hidden, so the group-visibility asserts only mean something on a shown form.
    ''' </summary>
    Private Shared Function OpenForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Opens the window, enters an airflow of 3000, which also offers BMA112, and picks BMA109.</summary>
    Private Shared Function OpenWithBMA109() As Form1
        Dim form = OpenForm()
        form.NumericUpDown1.Value = 3000
        Pick(form, "BMA109")
        Return form
    End Function

    ''' <summary>Picks a model as the user does: select it, then commit the selection.</summary>
    Private Shared Sub Pick(form As Form1, model As String)
        form.ComboBox1.SelectedItem = model
        ' Setting SelectedItem from code raises SelectedIndexChanged but not
        ' SelectionChangeCommitted, which fires only on user action, so the protected raiser is
        ' called through reflection to run the form's commit handling.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.ComboBox1, {EventArgs.Empty})
    End Sub

    Private Shared Function Models(form As Form1) As String()
        ' Cast(Of String) assumes every item is a string and throws InvalidCastException on any
        ' other item.
        Return form.ComboBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub StartHidesEveryOptionGroup()
        Using form = OpenForm()
            ' GroupBox7 is checked here too, unlike after a pick, where it stays hidden until Coil
            ' is ticked.
            For Each box In {form.GroupBox1, form.GroupBox2, form.GroupBox3, form.GroupBox4, form.GroupBox5, form.GroupBox6, form.GroupBox7}
                Assert.False(box.Visible, box.Name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AirflowRebuildsTheModelsAtABoundary()
        Using form = OpenForm()
            form.NumericUpDown1.Value = 3000
            Assert.Equal({"BMA109", "BMA112"}, Models(form))
            ' One unit above 3000 drops BMA109 and adds BMA115, so the list is rebuilt exactly at
            ' this boundary.
            form.NumericUpDown1.Value = 3001
            Assert.Equal({"BMA112", "BMA115"}, Models(form))
            form.NumericUpDown1.Value = 26000
            Assert.Equal({"BMA127", "BMA222"}, Models(form))
        End Using
    End Sub

    <Fact>
    Public Sub PickingAModelShowsTheGroupsAndClearsThePreviousTicks()
        Using form = OpenWithBMA109()
            ' These ticks are made under BMA109 so the next pick can be seen clearing them.
            form.cbfanProp.Checked = True
            form.cbCoil.Checked = True
            Pick(form, "BMA112")
            For Each box In {form.GroupBox1, form.GroupBox2, form.GroupBox3, form.GroupBox4, form.GroupBox5, form.GroupBox6}
                Assert.True(box.Visible, box.Name)
            Next
            ' GroupBox7 stays hidden because the pick also cleared the Coil tick that would show
            ' it.
            Assert.False(form.GroupBox7.Visible)
            Assert.False(form.cbfanProp.Checked)
            Assert.Equal("Fan - $0", form.GroupBox1.Text)
            form.BtnCalc.PerformClick()
            Assert.Equal("Totals: $0", form.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TicksAddAndSubtractInTheGroupCaption()
        Using form = OpenWithBMA109()
            form.cbfanFc.Checked = True
            form.cbFanPlen.Checked = True
            Assert.Equal("Fan - $400", form.GroupBox1.Text)
            ' Unticking drops the caption from 400 to 300, so under BMA109 this option adds 100
            ' and the plenum adds 300.
            form.cbfanFc.Checked = False
            Assert.Equal("Fan - $300", form.GroupBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ARadioGroupHoldsOnePriceAtATime()
        Using form = OpenWithBMA109()
            ' Every model prices the inlet modules at 0, so give them prices that tell them apart.
            Form1.GlobalVariables.imlp = 10
            Form1.GlobalVariables.imh = 20
            ' The prices are set after the pick, so the ticks below use 10 and 20.
            form.cbimlp.Checked = True
            form.cbimh.Checked = True
            ' Ticking imh unticks imlp, so the caption shows 20 rather than 10 + 20 = 30.
            Assert.False(form.cbimlp.Checked)
            Assert.Equal("Inlet Module - $20", form.GroupBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CoilShowsAndHidesTheCoilChoices()
        Using form = OpenWithBMA109()
            form.cbCoil.Checked = True
            Assert.True(form.GroupBox7.Visible)
            form.cbCoil.Checked = False
            Assert.False(form.GroupBox7.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FinalizeShowsTheSumOfTheSubtotals()
        Using form = OpenWithBMA109()
            form.cbfanFc.Checked = True
            form.cbFanPlen.Checked = True
            form.BtnCalc.PerformClick()
            ' Only fan options are ticked, so the total equals the fan caption's 400.
            Assert.Equal("Totals: $400", form.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AModelMissingFromThePriceChainPricesEveryOptionAtZero()
        Using form = OpenForm()
            ' This airflow offers BMA330 alone.
            form.NumericUpDown1.Value = 105001
            Assert.Equal({"BMA330"}, Models(form))
            Pick(form, "BMA330")
            form.cbfanFc.Checked = True
            form.cbfanProp.Checked = True
            ' Two fan ticks still give $0, since this model prices every option at zero.
            Assert.Equal("Fan - $0", form.GroupBox1.Text)
            form.BtnCalc.PerformClick()
            Assert.Equal("Totals: $0", form.Label3.Text)
        End Using
    End Sub
End Class
