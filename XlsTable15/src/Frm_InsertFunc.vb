' Builds a calculation expression from the user's choices and stores it as a hidden comment on the
' active Excel cell, then writes the evaluated result into that cell. Three option buttons pick
' the kind of expression (block count, area or length), and each one enables only its own group of
' controls. On load the combo boxes are filled from the shared arrays, and any expression already
' in the cell's comment is parsed back into the controls. Expressions are evaluated through
' QueryResult, with the request text in m_Frm_Msg.Txt_Function and the answers read back from
' m_Frm_Msg.List_Result or Txt_Result.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Friend Class Frm_InsertFunc
	Inherits System.Windows.Forms.Form
	Private Sub Chk_AttrCal_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Chk_AttrCal.CheckStateChanged
		
		' Any error ends the handler silently through the empty L0 handler.
		On Error GoTo L0
		
		If Chk_AttrCal.CheckState = System.Windows.Forms.CheckState.Checked Then
			Cmb_Tag.Enabled = True
			' The system window colour, else the control face colour, so
			' enabled fields look editable and disabled ones look greyed.
			Cmb_Tag.BackColor = System.Drawing.SystemColors.Window
			Cmb_Value.Enabled = True
			Cmb_Value.BackColor = System.Drawing.SystemColors.Window
		Else
			Cmb_Tag.Enabled = False
			Cmb_Tag.BackColor = System.Drawing.SystemColors.Control
			Cmb_Value.Enabled = False
			Cmb_Value.BackColor = System.Drawing.SystemColors.Control
		End If
		
		Exit Sub
L0: 
		
	End Sub
	
	
	Private Sub Cmb_Tag_DropDown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmb_Tag.DropDown
		
		On Error GoTo L0
		
		Dim BlockIndex As Object
		Dim Index As Short
		
		' The list is cleared first so tags from a previously chosen block do not remain when the
		' block has changed or cannot be found.
		Cmb_Tag.Items.Clear()
		
		If UBound(BlkTagArray) < 1 Or Cmb_Block.Text = "" Then
			Exit Sub
		End If
		
		' BlkTagArray is scanned from index 1 and index 0 is never read, so an upper bound below 1
		' means there are no blocks. The block names are compared after Trim on both sides.
		For BlockIndex = 1 To UBound(BlkTagArray)
			If Trim(BlkTagArray(BlockIndex).BlockName) = Trim(Cmb_Block.Text) Then
				Exit For
			End If
		Next BlockIndex
		
		' If the loop finds no match, BlockIndex ends one past the upper bound, which means the block is
		' not in the list.
		If BlockIndex > UBound(BlkTagArray) Then
			Exit Sub
		End If
		
		' The chosen block has no tags (its TagArray also starts at 1), so the list stays empty.
		If UBound(BlkTagArray(BlockIndex).TagArray) < 1 Then
			Exit Sub
		End If
		
		For Index = 1 To UBound(BlkTagArray(BlockIndex).TagArray)
			Cmb_Tag.Items.Add(BlkTagArray(BlockIndex).TagArray(Index))
		Next Index
		Exit Sub
L0: 
		MsgBox(Err.Description)
		Err.Clear()
	End Sub
	
	Private Sub Cmb_Value_DropDown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmb_Value.DropDown
		
		On Error GoTo L0
		
		Dim Index As Short
		Dim ValueText As String
		
		' Values are fetched afresh on every drop-down, so they always match the block and tag
		' showing at that moment.
		Cmb_Value.Items.Clear()
		
		If Cmb_Block.Text = "" Or Cmb_Tag.Text = "" Then
			Exit Sub
		End If
		
		' The request is the block name and the tag name separated by a line feed, e.g. "DOOR" &
		' vbLf & "TYPE".
		m_Frm_Msg.Txt_Function.Text = Cmb_Block.Text & vbLf & Cmb_Tag.Text
		If QueryResult(1224, 0) Then
			For Index = 0 To m_Frm_Msg.List_Result.Items.Count
				ValueText = Compatibility.VB6.GetItemString(m_Frm_Msg.List_Result, Index)
				' Empty entries in the result list are skipped, so the drop-down holds only real
				' values.
				If ValueText <> "" Then
					Cmb_Value.Items.Add(ValueText)
				End If
			Next Index
		End If
		Exit Sub
L0: 
		MsgBox("Querying data fails.", MsgBoxStyle.Critical, "AutoXlsTable")
	End Sub
	
	Private Sub Cmd_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error Resume Next
	End Sub
	
	Private Sub Cmd_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Ok.Click
		
		On Error Resume Next
		
		Dim ActiveRange As Microsoft.Office.Interop.Excel.Range
		Dim CalFormula As String
		
		' The builder for the selected mode returns the expression, or nothing after it has shown
		' its own validation message. Trim turns that into "" and the form stays open.
		If Opt_Block.Checked Then
			CalFormula = BlockCal
		Else
			If Opt_Area.Checked Then
				CalFormula = AreaCal
			Else
				CalFormula = LengthCal
			End If
		End If
		
		If Trim(CalFormula) = "" Then Exit Sub
		
		ActiveRange = oXL.XlsApp.ActiveCell
		
		' Excel's AddComment fails when the cell already has a comment. Resume Next lets execution
		' continue, and the error is seen through Err.Number.
		ActiveRange.AddComment()
		
		If Err.Number <> 0 Then
			If MsgBox("There has been a function.Do you want to replace it?", MsgBoxStyle.YesNo, "AutoXlsTable") = MsgBoxResult.No Then Exit Sub
			ActiveRange.Comment.Delete()
			ActiveRange.AddComment()
		End If
		
		' The comment is hidden, so the cell shows only its value while the expression stays
		' stored with the cell for LoadFormulaInfo to read back.
		ActiveRange.Comment.Visible = False
		ActiveRange.Comment.text(CalFormula)
		
		m_Frm_Msg.Txt_Function.Text = CalFormula
		
		' The cell value is written only when the query succeeds. If it fails, the comment is
		' still saved and the form still closes.
		If QueryResult(1225, -1) Then
			ActiveRange.Value = m_Frm_Msg.Txt_Result.Text
		End If
		
		ActiveRange = Nothing
		Me.Close()
		oXL.XlsApp.Application.Visible = True
	End Sub
	
	Private Sub Frm_InsertFunc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo L0
		
		Dim Index As Short
		
		' Block mode is the starting state, with the tag and value boxes disabled until the
		' attribute box is checked.
		Chk_AttrCal.CheckState = System.Windows.Forms.CheckState.Unchecked
		Cmb_Tag.Enabled = False
		Cmb_Tag.BackColor = System.Drawing.SystemColors.Control
		Cmb_Value.Enabled = False
		Cmb_Value.BackColor = System.Drawing.SystemColors.Control
		Opt_Block.Checked = True
		
		' Each array is read from index 1. An array whose upper bound is 0 adds nothing. The same
		' layer list feeds the block, area and length layer boxes.
		For Index = 1 To UBound(LayerArray)
			Cmb_Func.Items.Add(LayerArray(Index))
			Cmb_ALayer.Items.Add(LayerArray(Index))
			Cmb_LLayer.Items.Add(LayerArray(Index))
		Next Index
		
		For Index = 1 To UBound(BlkTagArray)
			Cmb_Block.Items.Add(BlkTagArray(Index).BlockName)
		Next Index
		
		For Index = 1 To UBound(AreaEntsArray)
			Cmb_AEntity.Items.Add(AreaEntsArray(Index))
		Next Index
		
		For Index = 1 To UBound(LengthEntsArray)
			Cmb_LEntity.Items.Add(LengthEntsArray(Index))
		Next Index
		
		' This runs last so an expression parsed from the cell overrides the defaults set above.
		LoadFormulaInfo()
		
		Exit Sub
L0: 
		
	End Sub
	
	Private Sub Opt_Area_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_Area.CheckedChanged
		
		' CheckedChanged fires for the button being cleared as well as the one being set, so only
		' the newly checked button reconfigures the form.
		If eventSender.Checked Then
			
			' Area mode enables only the area entity, area layer and area factor fields and
			' disables everything else.
			If Opt_Area.Checked Then
				Cmb_Block.Enabled = False
				Cmb_Block.BackColor = System.Drawing.SystemColors.Control
				Cmb_Func.Enabled = False
				Cmb_Func.BackColor = System.Drawing.SystemColors.Control
				Chk_AttrCal.Enabled = False
				Cmb_Tag.Enabled = False
				Cmb_Tag.BackColor = System.Drawing.SystemColors.Control
				Cmb_Value.Enabled = False
				Cmb_Value.BackColor = System.Drawing.SystemColors.Control
				Cmb_AEntity.Enabled = True
				Cmb_AEntity.BackColor = System.Drawing.SystemColors.Window
				Cmb_ALayer.Enabled = True
				Cmb_ALayer.BackColor = System.Drawing.SystemColors.Window
				Cmb_LEntity.Enabled = False
				Cmb_LEntity.BackColor = System.Drawing.SystemColors.Control
				Cmb_LLayer.Enabled = False
				Cmb_LLayer.BackColor = System.Drawing.SystemColors.Control
				Txt_AFactor.Enabled = True
				Txt_AFactor.BackColor = System.Drawing.SystemColors.Window
				Txt_LFactor.Enabled = False
				Txt_LFactor.BackColor = System.Drawing.SystemColors.Control
			End If
		End If
		
	End Sub
	
	Private Sub Opt_Block_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_Block.CheckedChanged
		
		If eventSender.Checked Then
			
			If Opt_Block.Checked Then
				Cmb_Block.Enabled = True
				Cmb_Block.BackColor = System.Drawing.SystemColors.Window
				Cmb_Func.Enabled = True
				Cmb_Func.BackColor = System.Drawing.SystemColors.Window
				' Leaving area or length mode restores the tag and value boxes according to the
				' attribute check box rather than always enabling them.
				Chk_AttrCal.Enabled = True
				If Chk_AttrCal.CheckState = System.Windows.Forms.CheckState.Checked Then
					Cmb_Tag.Enabled = True
					Cmb_Tag.BackColor = System.Drawing.SystemColors.Window
					Cmb_Value.Enabled = True
					Cmb_Value.BackColor = System.Drawing.SystemColors.Window
				Else
					Cmb_Tag.Enabled = False
					Cmb_Tag.BackColor = System.Drawing.SystemColors.Control
					Cmb_Value.Enabled = False
					Cmb_Value.BackColor = System.Drawing.SystemColors.Control
				End If
				Cmb_AEntity.Enabled = False
				Cmb_AEntity.BackColor = System.Drawing.SystemColors.Control
				Cmb_ALayer.Enabled = False
				Cmb_ALayer.BackColor = System.Drawing.SystemColors.Control
				Cmb_LEntity.Enabled = False
				Cmb_LEntity.BackColor = System.Drawing.SystemColors.Control
				Cmb_LLayer.Enabled = False
				Cmb_LLayer.BackColor = System.Drawing.SystemColors.Control
				Txt_AFactor.Enabled = False
				Txt_AFactor.BackColor = System.Drawing.SystemColors.Control
				Txt_LFactor.Enabled = False
				Txt_LFactor.BackColor = System.Drawing.SystemColors.Control
			End If
		End If
		
	End Sub
	
	Private Sub Opt_Length_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_Length.CheckedChanged
		
		If eventSender.Checked Then
			
			' Length mode mirrors area mode, with the length entity, layer and factor fields
			' enabled instead.
			If Opt_Length.Checked Then
				Cmb_Block.Enabled = False
				Cmb_Block.BackColor = System.Drawing.SystemColors.Control
				Cmb_Func.Enabled = False
				Cmb_Func.BackColor = System.Drawing.SystemColors.Control
				Chk_AttrCal.Enabled = False
				Cmb_Tag.Enabled = False
				Cmb_Tag.BackColor = System.Drawing.SystemColors.Control
				Cmb_Value.Enabled = False
				Cmb_Value.BackColor = System.Drawing.SystemColors.Control
				Cmb_AEntity.Enabled = False
				Cmb_AEntity.BackColor = System.Drawing.SystemColors.Control
				Cmb_ALayer.Enabled = False
				Cmb_ALayer.BackColor = System.Drawing.SystemColors.Control
				Cmb_LEntity.Enabled = True
				Cmb_LEntity.BackColor = System.Drawing.SystemColors.Window
				Cmb_LLayer.Enabled = True
				Cmb_LLayer.BackColor = System.Drawing.SystemColors.Window
				Txt_AFactor.Enabled = False
				Txt_AFactor.BackColor = System.Drawing.SystemColors.Control
				Txt_LFactor.Enabled = True
				Txt_LFactor.BackColor = System.Drawing.SystemColors.Window
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Returns "" (nothing assigned) unless block mode is on and the inputs pass validation. The
	''' second argument comes from Cmb_Func, which Load fills with layer names.
	''' </summary>
	Private Function BlockCal() As String
		
		On Error GoTo L0
		
		If Not Opt_Block.Checked Then Exit Function
		
		If Cmb_Block.SelectedIndex = -1 Then
			MsgBox("Please select function.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		If Trim(Cmb_Block.SelectedItem.ToString) = "" Then
			MsgBox("Please select function.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		If Chk_AttrCal.CheckState = System.Windows.Forms.CheckState.Checked Then
			
			If Cmb_Tag.SelectedIndex = -1 Then
				MsgBox("The tag can't be empty.", MsgBoxStyle.Information, "AutoXlsTable")
				Exit Function
			End If
			
			If Trim(Compatibility.VB6.GetItemString(Cmb_Tag, Cmb_Tag.SelectedIndex)) = "" Or Trim(Cmb_Value.Text) = "" Then
				MsgBox("The tag and value can't be empty.", MsgBoxStyle.Information, "AutoXlsTable")
				Exit Function
			End If
			
			' Commas are rejected because the expression separates its arguments with commas, so a
			' comma in a tag or value would shift the fields when the expression is parsed.
			If InStr(1, Compatibility.VB6.GetItemString(Cmb_Tag, Cmb_Tag.SelectedIndex), ",", CompareMethod.Text) Then
				MsgBox("Invalid characters in tag. The following characters are not valid in tags:<>/\:?*|,=;.'", MsgBoxStyle.Exclamation, "AutoXlsTable")
				Exit Function
			End If
			
			If InStr(1, Cmb_Value.Text, ",", CompareMethod.Text) Then
				MsgBox("Invalid characters in value. The following characters are not valid in values:<>/\:?*|,=;.'", MsgBoxStyle.Exclamation, "AutoXlsTable")
				Exit Function
			End If
			
		End If
		
		' With block DOOR, layer L1, tag TYPE and value A, this yields "AttCount(DOOR,L1,TYPE,A)".
		' Without the attribute box checked it yields "BlockCount(DOOR,L1)".
		If Chk_AttrCal.CheckState = System.Windows.Forms.CheckState.Checked Then
			BlockCal = "AttCount(" & Trim(Cmb_Block.SelectedItem.ToString) & "," & Trim((Compatibility.VB6.GetItemString(Cmb_Func, Cmb_Func.SelectedIndex))) & "," & Trim((Compatibility.VB6.GetItemString(Cmb_Tag, Cmb_Tag.SelectedIndex))) & "," & Trim(Cmb_Value.Text) & ")"
		Else
			BlockCal = "BlockCount(" & Trim(Cmb_Block.SelectedItem.ToString) & "," & Trim((Compatibility.VB6.GetItemString(Cmb_Func, Cmb_Func.SelectedIndex))) & ")"
		End If
		Exit Function
L0: 
		
	End Function
	
	''' <summary>
	''' Area mode produces "Area(entity,layer,factor)", e.g. "Area(CIRCLE,L1,0.5)". A non-numeric
	''' factor such as "abc" is rejected with a message, and "" is returned.
	''' </summary>
	Private Function AreaCal() As String
		
		On Error GoTo L0
		If Not Opt_Area.Checked Then Exit Function
		If Cmb_AEntity.SelectedIndex = -1 Then
			MsgBox("The entity and layer can't be empty.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		If Not IsNumeric(Txt_AFactor.Text) Then
			MsgBox("The factor must be a number.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		If Trim((Compatibility.VB6.GetItemString(Cmb_AEntity, Cmb_AEntity.SelectedIndex))) = "" Then
			MsgBox("The entity and layer can't be empty.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		AreaCal = "Area(" & Trim((Compatibility.VB6.GetItemString(Cmb_AEntity, Cmb_AEntity.SelectedIndex))) & "," & Trim((Compatibility.VB6.GetItemString(Cmb_ALayer, Cmb_ALayer.SelectedIndex))) & "," & Trim(Txt_AFactor.Text) & ")"
		
		Exit Function
		
L0: 
	End Function
	
	''' <summary>
	''' Produces "Length(entity,layer,factor)" under the same rules as AreaCal, but checks the
	''' entity before the factor.
	''' </summary>
	Private Function LengthCal() As String
		
		On Error GoTo L0
		
		If Not Opt_Length.Checked Then Exit Function
		
		If Cmb_LEntity.SelectedIndex = -1 Then
			MsgBox("The entity and layer can't be empty.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		If Trim((Compatibility.VB6.GetItemString(Cmb_LEntity, Cmb_LEntity.SelectedIndex))) = "" Then
			MsgBox("The entity and layer can't be empty.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		If Not IsNumeric(Txt_LFactor.Text) Then
			MsgBox("The factor must be a number.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Function
		End If
		
		LengthCal = "Length(" & Trim((Compatibility.VB6.GetItemString(Cmb_LEntity, Cmb_LEntity.SelectedIndex))) & "," & Trim((Compatibility.VB6.GetItemString(Cmb_LLayer, Cmb_LLayer.SelectedIndex))) & "," & Trim(Txt_LFactor.Text) & ")"
		Exit Function
L0: 
		
	End Function
	
	Private Sub LoadFormulaInfo()
		
		On Error GoTo L0
		
		Dim BlockOrEntity, LayerName, ValueOrFactor, TagName As String
		Dim ActiveRange As Microsoft.Office.Interop.Excel.Range
		Dim ExpressionStr As String
		
		ActiveRange = oXL.XlsApp.ActiveCell
		
		' A cell without a comment makes this line fail. The empty L0 handler then leaves the form
		' in its default block mode.
		ExpressionStr = ActiveRange.Comment.text
		
		ActiveRange = Nothing
		
		' Each prefix is matched case-insensitively. The first matching branch decides the mode,
		' and a comment matching none of the prefixes is ignored.
		If StrComp(Microsoft.VisualBasic.Left(ExpressionStr, Len("AttCount(")), "AttCount(", CompareMethod.Text) = 0 Then
			If AttFormulaParse(ExpressionStr, BlockOrEntity, LayerName, TagName, ValueOrFactor) Then
				Cmb_Tag.Enabled = True
				Cmb_Tag.BackColor = System.Drawing.SystemColors.Window
				Cmb_Value.Enabled = True
				Cmb_Value.BackColor = System.Drawing.SystemColors.Window
				Cmb_Block.Text = BlockOrEntity
				Cmb_Func.Text = LayerName
				' The tag list is replaced by just the parsed tag so that it can be shown as
				' selected. The next drop-down refills the full list.
				Cmb_Tag.Items.Clear()
				Cmb_Tag.Items.Add(TagName)
				Cmb_Tag.Text = TagName
				Cmb_Value.Text = ValueOrFactor
				' Checking the box also fires Chk_AttrCal_CheckStateChanged, which enables the tag
				' and value boxes again.
				Chk_AttrCal.CheckState = System.Windows.Forms.CheckState.Checked
			End If
		ElseIf StrComp(Microsoft.VisualBasic.Left(ExpressionStr, Len("BlockCount(")), "BlockCount(", CompareMethod.Text) = 0 Then 
			' No option is set here because Load has already selected block mode.
			BlockFormulaParse(ExpressionStr, BlockOrEntity, LayerName)
			Cmb_Block.Text = BlockOrEntity
			Cmb_Func.Text = LayerName
		ElseIf StrComp(Microsoft.VisualBasic.Left(ExpressionStr, Len("Area(")), "Area(", CompareMethod.Text) = 0 Then 
			If AreaFormulaParse(ExpressionStr, BlockOrEntity, LayerName, ValueOrFactor) Then
				' The mode is switched before the fields are filled, so the area controls are
				' enabled when they receive their values.
				Opt_Area.Checked = True
				Cmb_AEntity.Text = BlockOrEntity
				Cmb_ALayer.Text = LayerName
				Txt_AFactor.Text = ValueOrFactor
			End If
		ElseIf StrComp(Microsoft.VisualBasic.Left(ExpressionStr, Len("Length(")), "Length(", CompareMethod.Text) = 0 Then 
			If LengthFormulaParse(ExpressionStr, BlockOrEntity, LayerName, ValueOrFactor) Then
				Opt_Length.Checked = True
				Cmb_LEntity.Text = BlockOrEntity
				Cmb_LLayer.Text = LayerName
				Txt_LFactor.Text = ValueOrFactor
			End If
		End If
		
		
		Exit Sub
L0: 
		
	End Sub
	
	
	Private Sub Frm_InsertFunc_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		
	End Sub
	
	Private Sub Frm_InsertFunc_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Me.Close()
		' Excel is shown again however the form closes, including through the window's close box.
		oXL.XlsApp.Application.Visible = True
		
	End Sub

    Private Sub Cmb_Block_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cmb_Block.DrawItem
        e.DrawBackground()
        ' An index of -1 is the box's own face with no item selected: there is no name to draw.
        If e.Index < 0 Then Exit Sub
        ' The item text is drawn in black inside the item's bounds.
        e.Graphics.DrawString(Cmb_Block.Items(e.Index), e.Font, Brushes.Black, e.Bounds)
        ' The highlighted item's full text is shown in a tooltip placed below the item's
        ' horizontal middle. For bounds at X=0, width 120, Y=30, height 15, the tooltip appears at
        ' (60, 45).
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then ToolTip1.Show(Cmb_Block.Items(e.Index), Cmb_Block, CInt(e.Bounds.X + e.Bounds.Width / 2), e.Bounds.Y + e.Bounds.Height)
        e.DrawFocusRectangle()
    End Sub

    Private Sub Cmb_Block_DropDownClosed(sender As Object, e As EventArgs) Handles Cmb_Block.DropDownClosed
        ' Hides the tooltip from DrawItem so it does not stay on screen after the list closes.
        ToolTip1.Hide(Cmb_Block)
    End Sub
End Class
