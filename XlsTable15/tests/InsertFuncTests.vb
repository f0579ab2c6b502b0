''' <summary>
''' Runs the Insert Function dialog against the sample drawing and checks what it writes. Each
''' accepted choice puts a measured value in the active cell and the formula behind it in the cell's
''' hidden comment. A cell that already holds such a comment reopens the dialog with its parts
''' filled in, and replacing it needs a Yes to a prompt. Refused choices keep the dialog open with
''' one message and write nothing. The parsers that read a comment back are checked on their own.
''' </summary>
Public Class InsertFuncTests
    ''' <summary>
    ''' Registers the steps before the click, since the click returns only when the dialog closes.
    ''' </summary>
    Private Shared Sub Insert(ByVal InDialog As Action(Of Frm_InsertFunc))
        WhenShown(Of Frm_InsertFunc)(InDialog)
        ClickButton("Insert Function")
    End Sub

    Private Shared Function Items(ByVal List As ComboBox) As String()
        Return List.Items.Cast(Of Object)().Select(Function(Item) CStr(Item)).ToArray()
    End Function

    <Fact>
    Public Sub ListsShowTheDrawingsLayersBlocksAndEntities()
        RunProgram(Sub()
                       Insert(Sub(f)
                                  ' No empty entry appears, so the dialog reads the layer array
                                  ' from index 1, past the blank the button puts first.
                                  Assert.Equal({"0", "Furniture", "Walls"}, Items(f.Cmb_Func))
                                  Assert.Equal(Items(f.Cmb_Func), Items(f.Cmb_ALayer))
                                  Assert.Equal({"Chair", "Desk"}, Items(f.Cmb_Block))
                                  Assert.Equal({"Circle", "Polyline"}, Items(f.Cmb_AEntity))
                                  Assert.Equal({"Line", "Circle", "Polyline"}, Items(f.Cmb_LEntity))
                                  ' The message form still holds the last list reply, which is the
                                  ' two block names.
                                  Assert.Equal(2, m_Frm_Msg.List_Result.Items.Count)
                                  f.Cmd_Cancel.PerformClick()
                              End Sub)
                       ' Cancel writes nothing, not even a comment.
                       Assert.Null(Sheet.Range("A1").Comment)
                   End Sub)
    End Sub

    <Fact>
    Public Sub BlockCountAndAttCountGoIntoTheCell()
        RunProgram(Sub()
                       Insert(Sub(f)
                                  ' Cmb_Func supplies the layer for a block count.
                                  f.Cmb_Block.SelectedItem = "Chair"
                                  f.Cmb_Func.SelectedItem = "Furniture"
                                  f.Cmd_Ok.PerformClick()
                              End Sub)
                       ' Three Chair blocks lie on Furniture. The count is stored as a number and
                       ' the formula goes into a hidden comment.
                       Assert.Equal(Of Object)(3.0R, Sheet.Range("A1").Value)
                       Assert.Equal("BlockCount(Chair,Furniture)", Sheet.Range("A1").Comment.Text())
                       Assert.False(Sheet.Range("A1").Comment.Visible)
                       Sheet.Range("B1").Select()
                       Insert(Sub(f)
                                  f.Cmb_Block.SelectedItem = "Chair"
                                  ' The tag and value lists stay disabled until attribute counting
                                  ' is checked. They fill only when dropped down, from the tags
                                  ' stored after the block's name.
                                  Assert.False(f.Cmb_Tag.Enabled)
                                  f.Chk_AttrCal.CheckState = CheckState.Checked
                                  Assert.True(f.Cmb_Tag.Enabled And f.Cmb_Value.Enabled)
                                  Raise(f.Cmb_Tag, "DropDown")
                                  Assert.Equal({"MAKER", "COLOR"}, Items(f.Cmb_Tag))
                                  f.Cmb_Tag.SelectedItem = "COLOR"
                                  Raise(f.Cmb_Value, "DropDown")
                                  Assert.Equal({"Red", "Blue", "Green"}, Items(f.Cmb_Value))
                                  f.Cmb_Value.Text = "Red"
                                  f.Cmd_Ok.PerformClick()
                              End Sub)
                       ' No layer was chosen for this cell, so the formula's layer field is empty;
                       ' the count is the two Chairs whose COLOR is Red.
                       Assert.Equal("AttCount(Chair,,COLOR,Red)", Sheet.Range("B1").Comment.Text())
                       Assert.Equal(Of Object)(2.0R, Sheet.Range("B1").Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AreaAndLengthAreMeasuredWithTheFactor()
        RunProgram(Sub()
                       Insert(Sub(f)
                                  f.Opt_Area.Checked = True
                                  f.Cmb_AEntity.SelectedItem = "Polyline"
                                  f.Cmb_ALayer.SelectedItem = "Walls"
                                  f.Txt_AFactor.Text = "2"
                                  f.Cmd_Ok.PerformClick()
                              End Sub)
                       ' Area is the measured area times the factor, which gives 24 here with
                       ' factor 2.
                       Assert.Equal(Of Object)(24.0R, Sheet.Range("A1").Value)
                       Sheet.Range("A2").Select()
                       Insert(Sub(f)
                                  f.Opt_Length.Checked = True
                                  f.Cmb_LEntity.SelectedItem = "Line"
                                  f.Txt_LFactor.Text = "0.5"
                                  f.Cmd_Ok.PerformClick()
                              End Sub)
                       ' The Length formula keeps the empty layer and the factor as typed; 7.5 is
                       ' the measured length at factor 0.5.
                       Assert.Equal("Length(Line,,0.5)", Sheet.Range("A2").Comment.Text())
                       Assert.Equal(Of Object)(7.5R, Sheet.Range("A2").Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AStoredFormulaIsShownAgainAndReplacedOnlyWhenConfirmed()
        RunProgram(Sub()
                       Sheet.Range("A1").AddComment("Area(Circle,Furniture,3)")
                       Sheet.Range("A1").Value = "old"
                       Insert(Sub(f)
                                  ' Reading the comment selects the Area option, enables its lists
                                  ' and fills in the entity, layer and factor.
                                  Assert.True(f.Opt_Area.Checked And f.Cmb_AEntity.Enabled)
                                  Assert.Equal("Circle", f.Cmb_AEntity.Text)
                                  Assert.Equal("Furniture", f.Cmb_ALayer.Text)
                                  Assert.Equal("3", f.Txt_AFactor.Text)
                                  Answer = DialogResult.No
                                  ' Answering No to the replace prompt keeps the dialog open and
                                  ' leaves the cell's old value.
                                  f.Cmd_Ok.PerformClick()
                                  Assert.True(f.Visible)
                                  Assert.Equal("old", Sheet.Range("A1").Value)
                                  f.Txt_AFactor.Text = "1"
                                  Answer = DialogResult.Yes
                                  ' The Yes answer writes the new formula and 3.141593 into the
                                  ' cell; each of the two OKs showed the prompt once.
                                  f.Cmd_Ok.PerformClick()
                              End Sub)
                       Assert.Equal({"There has been a function.Do you want to replace it?", "There has been a function.Do you want to replace it?"}, Messages)
                       Assert.Equal("Area(Circle,Furniture,1)", Sheet.Range("A1").Comment.Text())
                       Assert.Equal(Of Object)(3.141593R, Sheet.Range("A1").Value)
                       ' An AttCount comment brings back the block option with attribute counting
                       ' checked, and shows the tag and value without dropping the lists.
                       Sheet.Range("A1").Comment.Text("AttCount(Chair,Furniture,MAKER,Acme)")
                       Insert(Sub(f)
                                  Assert.True(f.Opt_Block.Checked And f.Cmb_Tag.Enabled)
                                  Assert.Equal(CheckState.Checked, f.Chk_AttrCal.CheckState)
                                  Assert.Equal("Chair", f.Cmb_Block.Text)
                                  Assert.Equal("MAKER", f.Cmb_Tag.Text)
                                  Assert.Equal("Acme", f.Cmb_Value.Text)
                                  f.Cmd_Cancel.PerformClick()
                              End Sub)
                   End Sub)
    End Sub

    <Theory>
    <InlineData("no block", "Please select function.")>
    <InlineData("no tag", "The tag can't be empty.")>
    <InlineData("comma", "Invalid characters in value. The following characters are not valid in values:<>/\:?*|,=;.'")>
    <InlineData("factor", "The factor must be a number.")>
    <InlineData("no entity", "The entity and layer can't be empty.")>
    Public Sub MissingOrWrongChoicesAreRefused(ByVal Fault As String, ByVal Message As String)
        RunProgram(Sub()
                       Insert(Sub(f)
                                  ' Chair is chosen in every case but the first, so each case gets
                                  ' past the block check and reaches a different check.
                                  f.Cmb_Block.SelectedItem = If(Fault = "no block", Nothing, "Chair")
                                  If Fault = "no tag" Or Fault = "comma" Then f.Chk_AttrCal.CheckState = CheckState.Checked
                                  If Fault = "comma" Then
                                      Raise(f.Cmb_Tag, "DropDown")
                                      f.Cmb_Tag.SelectedIndex = 0
                                      f.Cmb_Value.Text = "Acme,Brio"
                                  End If
                                  If Fault = "factor" Or Fault = "no entity" Then f.Opt_Length.Checked = True
                                  If Fault = "factor" Then f.Cmb_LEntity.SelectedIndex = 0
                                  ' Every case types a bad length factor, but it is reported only
                                  ' in the factor case; with no entity chosen, the entity message
                                  ' comes first.
                                  f.Txt_LFactor.Text = "x"
                                  f.Cmd_Ok.PerformClick()
                                  Assert.True(f.Visible)
                                  f.Cmd_Cancel.PerformClick()
                              End Sub)
                       ' Each refusal gives exactly one message, and nothing is written to A1.
                       Assert.Equal({Message}, Messages)
                       Assert.Null(Sheet.Range("A1").Comment)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ParsersTakeTheBuiltFormulasApart()
        Dim Block As String = "", Layer As String = "", Tag As String = "", Value As String = ""
        ' The function name is matched without regard to case, and an empty layer field comes back
        ' as an empty string.
        Assert.True(AttFormulaParse("attcount(B1,,T1,5)", Block, Layer, Tag, Value))
        Assert.Equal({"B1", "", "T1", "5"}, {Block, Layer, Tag, Value})
        Assert.True(BlockFormulaParse("BlockCount(B2,L2)", Block, Layer))
        Assert.Equal({"B2", "L2"}, {Block, Layer})
        Assert.True(AreaFormulaParse("Area(Circle,L3,2.5)", Block, Layer, Value))
        Assert.Equal({"Circle", "L3", "2.5"}, {Block, Layer, Value})
        Assert.True(LengthFormulaParse("Length(Line,,1)", Block, Layer, Value))
        Assert.Equal({"Line", "", "1"}, {Block, Layer, Value})
        ' A wrong argument count, another function's name or a missing closing bracket each make
        ' the parser return False.
        Assert.False(AttFormulaParse("AttCount(B1,L1,T1)", Block, Layer, Tag, Value))
        Assert.False(AreaFormulaParse("Length(Line,L1,1)", Block, Layer, Value))
        Assert.False(BlockFormulaParse("BlockCount(B2,L2", Block, Layer))
    End Sub
End Class
