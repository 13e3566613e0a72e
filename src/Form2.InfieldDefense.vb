' Keeps the infield-defense checkboxes in the chkIFDefense control array (indexes 0 through 12) in
' combinations that are allowed together, by unchecking and disabling conflicting boxes whenever
' one changes state. One CheckStateChanged handler reads the sender's index and runs the If block
' for that index, and each block has a Checked branch that shuts out conflicting boxes and an
' Unchecked branch that frees them again unless another checked box still excludes them. Boxes 0
' and 1 each exclude every other box, box 2 excludes 0 to 8, boxes 3 to 5 and boxes 6 to 8 each
' form a mutually exclusive group that also excludes 0 to 2, and 9/10 and 11/12 are exclusive
' pairs that also exclude 0 and 1. Setting CheckState from code raises the same event, so one
' click can run several blocks in a nested chain before the first one finishes. The loop counter
' intCounting is declared outside this method.
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Runs when the user checks or clears a box, and also when this method itself changes a box's
	''' CheckState. A single click can therefore pass through several of the blocks below.
	''' </summary>
	Private Sub chkIFDefense_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIFDefense.CheckStateChanged
		' GetIndex returns the sending box's position in the array. The blocks below compare Index
		' against 0 to 12 in turn, so at most one of them does any work.
		Dim Index As Short = chkIFDefense.GetIndex(eventSender)
		
		'The following code relevates to the IFDefense Options (-icp 3,
		' -ics 5, k0 etc.) and is somewhat complex.
		If Index = 0 Then 'Checkbox with -icp 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Box 0 allows no combination at all: while it is checked, boxes 1 through 12 are
				' cleared and greyed out.
				intCounting = 1
				' Because the exit test is "> 12", the range is inclusive. The body runs for 1
				' through 12 and the loop stops when intCounting reaches 13.
				Do Until intCounting > 12
					' Each box is unchecked before it is disabled. Any box that was still checked
					' runs its own block of this handler as it is cleared.
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = False
					intCounting = intCounting + 1
				Loop 
			Else
				' Clearing box 0 frees the other twelve boxes. Each is enabled and left unchecked,
				' which gives a known state before the default below is set.
				intCounting = 1
				Do Until intCounting > 12
					chkIFDefense(intCounting).Enabled = True
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					intCounting = intCounting + 1
				Loop 
				' Box 8 becomes the default once box 0 is cleared. Checking it runs the Index = 8
				' block, which unchecks and disables boxes 0, 1, 2, 6 and 7. After this line, box
				' 0 stays greyed out until box 8 is cleared again.
				chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked
				cmdNormIFR.Enabled = True 'IFR Calculations are only enabled when those two options can exist together.
			End If
			'-----------------------------------------
		End If
		If Index = 1 Then 'Checkbox with -IFR - This is choice no. 1
			'-----------------------------------------
			If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Box 1 also excludes every other box. This loop covers 2 through 12, and the two
				' lines after it handle box 0, which lies before the loop's start.
				intCounting = 2
				Do Until intCounting > 12
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = False
					intCounting = intCounting + 1
				Loop 
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(0).Enabled = False
			Else
				' Clearing box 1 enables 2 through 12 and then box 0. Unlike the Index = 0 block,
				' no default box is checked here, so everything is left unchecked and enabled.
				intCounting = 2
				Do Until intCounting > 12
					chkIFDefense(intCounting).Enabled = True
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					intCounting = intCounting + 1
				Loop 
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(0).Enabled = True
			End If
			'-----------------------------------------
		End If
		' Box 2 may be combined only with boxes 9 to 12. It shuts out 0 through 8, and the pair
		' groups are left as they are.
		If Index = 2 Then
			'-----------------------------------------
			If chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Then
				' The range 0 to 8 includes the box that raised the event, so the Index test below
				' is needed.
				intCounting = 0
				Do Until intCounting > 8
					' Skipping box 2 keeps the loop from clearing the box the user has just
					' checked.
					If intCounting <> Index Then
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = False
					End If
					intCounting = intCounting + 1
				Loop 
			Else
				' Clearing box 2 only enables boxes 0 to 8 again and does not touch their check
				' state. They were already cleared when box 2 was checked.
				intCounting = 0
				Do Until intCounting > 8
					' The empty Then branch means "leave disabled". Boxes 0 and 1 stay held while
					' any of 9, 10, 11 or 12 is checked, because those four exclude 0 and 1 on
					' their own. Example: with box 10 checked, clearing box 2 enables 2 through 8
					' but leaves 0 and 1 greyed out.
					If (intCounting = 0 And (chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked)) Or (intCounting = 1 And (chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked)) Then
					Else
						chkIFDefense(intCounting).Enabled = True
					End If
					intCounting = intCounting + 1
				Loop 
			End If
			'-----------------------------------------
		End If
		If Index = 3 Then 'See chkIFDefense(0) for IFR dependant code.
			'-----------------------------------------
			If chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Boxes 3, 4 and 5 are one group. Checking any of them clears and disables all
				' other boxes from 0 to 5, while 6 through 12 stay free to be combined with it.
				intCounting = 0
				Do Until intCounting > 5
					If intCounting <> Index Then
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = False
					End If
					intCounting = intCounting + 1
				Loop 
			Else
				' Clearing box 3 frees boxes 0 to 5, apart from box 3 itself, one at a time,
				' subject to the blocking test below.
				intCounting = 0
				Do Until intCounting > 5
					If intCounting <> Index Then
						
						' A box is left as it is (empty Then branch) while another checked box
						' still excludes it. Any of 6, 7 or 8 holds 0, 1 and 2, and any of 9 to 12
						' also holds 0 and 1. Boxes 3, 4 and 5 are never held here. Example: with
						' box 7 checked, clearing 3 enables 4 and 5 but leaves 0, 1 and 2
						' disabled.
						If (intCounting = 1 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Then
						Else
							' Freed boxes are unchecked as well as enabled, so they come back in a
							' cleared state rather than keeping an old tick.
							chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
							chkIFDefense(intCounting).Enabled = True
						End If
					End If
					intCounting = intCounting + 1
				Loop 
			End If
			'-----------------------------------------
		End If
		' Box 4 follows the same rule as box 3: it excludes every other box from 0 to 5.
		If Index = 4 Then
			'-----------------------------------------
			If chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Then
				intCounting = 0
				Do Until intCounting > 5
					If intCounting <> Index Then
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = False
					End If
					intCounting = intCounting + 1
				Loop 
			Else
				intCounting = 0
				Do Until intCounting > 5
					If intCounting <> Index Then
						
						' This blocking test matches the one in the Index = 3 block. 0 to 2 are
						' held by 6 to 8, 0 and 1 are held by 9 to 12, and the other members of
						' the 3-to-5 group are always freed.
						If (intCounting = 1 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Then
						Else
							chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
							chkIFDefense(intCounting).Enabled = True
						End If
					End If
					intCounting = intCounting + 1
				Loop 
			End If
			'-----------------------------------------
		End If
		' Box 5 is the third member of the 3-to-5 group and behaves exactly like boxes 3 and 4.
		If Index = 5 Then
			'-----------------------------------------
			If chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Then
				intCounting = 0
				Do Until intCounting > 5
					If intCounting <> Index Then
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = False
					End If
					intCounting = intCounting + 1
				Loop 
			Else
				intCounting = 0
				Do Until intCounting > 5
					If intCounting <> Index Then
						
						' This condition is repeated word for word in the Index = 3 and Index = 4
						' blocks. A change to what holds boxes 0 to 2 has to be made in all three
						' copies to keep the group consistent.
						If (intCounting = 1 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 2 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Then
						Else
							chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
							chkIFDefense(intCounting).Enabled = True
						End If
					End If
					intCounting = intCounting + 1
				Loop 
			End If
			'-----------------------------------------
		End If
		If Index = 6 Then 'Checkbox with -ICP 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Boxes 6, 7 and 8 form a second exclusive group. Checking box 6 clears and
				' disables 0 to 2 here and the other two group members in the next loop. Boxes 3
				' to 5 and 9 to 12 are not touched, so they can be combined with it.
				intCounting = 0
				Do Until intCounting > 2
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = False
					intCounting = intCounting + 1
				Loop 
				' This second range covers only 7 and 8, so box 6 itself is skipped without an
				' Index test.
				intCounting = 7
				Do Until intCounting > 8
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = False
					intCounting = intCounting + 1
				Loop 
			Else
				' Clearing box 6 frees 0, 1 and 2, unless something else still excludes them.
				intCounting = 0
				Do Until intCounting > 2
					' Any checked box among 3, 4 and 5 holds all of 0, 1 and 2, while any of 9 to
					' 12 holds only 0 and 1. Example: with box 11 checked, clearing box 6 enables
					' box 2 but leaves 0 and 1 disabled.
					If chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or (intCounting = 0 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Then
					Else
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = True
					End If
					intCounting = intCounting + 1
				Loop 
				' The other two members of the group, 7 and 8, are unchecked and enabled with no
				' blocking test.
				intCounting = 7
				Do Until intCounting > 8
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = True
					intCounting = intCounting + 1
				Loop 
			End If
			'-----------------------------------------
		End If
		If Index = 7 Then 'Checkbox with -ICP 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Box 7 follows the same pattern as box 6. Boxes 0 to 2 are cleared and disabled,
				' then the rest of the 6-to-8 group.
				intCounting = 0
				Do Until intCounting > 2
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = False
					intCounting = intCounting + 1
				Loop 
				intCounting = 6
				Do Until intCounting > 8
					' Box 7 lies in the middle of the 6-to-8 range, so the Index test is what
					' skips it.
					If intCounting <> Index Then
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = False
					End If
					intCounting = intCounting + 1
				Loop 
			Else
				intCounting = 0
				Do Until intCounting > 2
					' This is the same blocking test as in the Index = 6 block. Boxes 3 to 5 hold
					' 0 to 2, and boxes 9 to 12 hold 0 and 1.
					If chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or (intCounting = 0 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Then
					Else
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = True
					End If
					intCounting = intCounting + 1
				Loop 
				' Boxes 6 and 8 are freed with no test. The Index check again leaves box 7 alone.
				intCounting = 6
				Do Until intCounting > 8
					If intCounting <> Index Then
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = True
					End If
					intCounting = intCounting + 1
				Loop 
			End If
			'-----------------------------------------
		End If
		If Index = 8 Then 'Checkbox with -ICP 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Box 8 ends the group, and it is also the box the Index = 0 block checks as its
				' default. This is why unchecking box 0 leaves 0, 1, 2, 6 and 7 disabled.
				intCounting = 0
				Do Until intCounting > 2
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = False
					intCounting = intCounting + 1
				Loop 
				' Only 6 and 7 are covered here, since box 8 is the end of the range and needs no
				' Index test.
				intCounting = 6
				Do Until intCounting > 7
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = False
					intCounting = intCounting + 1
				Loop 
			Else
				intCounting = 0
				Do Until intCounting > 2
					' This is the same blocking test as in the Index = 6 and Index = 7 blocks.
					If chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or (intCounting = 0 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 0 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked) Or (intCounting = 1 And chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked) Then
					Else
						chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
						chkIFDefense(intCounting).Enabled = True
					End If
					intCounting = intCounting + 1
				Loop 
				' Boxes 6 and 7 are freed with no test once box 8 is cleared.
				intCounting = 6
				Do Until intCounting > 7
					chkIFDefense(intCounting).CheckState = System.Windows.Forms.CheckState.Unchecked
					chkIFDefense(intCounting).Enabled = True
					intCounting = intCounting + 1
				Loop 
			End If
			'-----------------------------------------
		End If
		If Index = 9 Then 'Checkbox with -ICP 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Boxes 9 and 10 are an exclusive pair. Checking either clears and disables 0, 1
				' and its partner, but leaves 2 to 8 and the 11/12 pair alone. For example, 9 and
				' 11 can be checked together.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(0).Enabled = False
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(1).Enabled = False
				chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(10).Enabled = False
			Else
				' Box 0 is unchecked first and enabled again only when no box from 1 to 12 is
				' still checked. Box 9 is part of that test, but it is already unchecked by the
				' time this runs.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				' Example: with box 11 still checked, box 0 stays disabled. Once every other box
				' is clear, box 0 becomes available again.
				If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(0).Enabled = True
				End If
				' Box 1 is handled the same way, tested against 0 and 2 to 12.
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				If chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(1).Enabled = True
				End If
				' The partner box 10 is unchecked and enabled with no test, since only box 9
				' excluded it.
				chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(10).Enabled = True
			End If
			'-----------------------------------------
		End If
		If Index = 10 Then 'Checkbox with -ICP 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Box 10 mirrors box 9, with box 9 as its partner.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(0).Enabled = False
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(1).Enabled = False
				chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(9).Enabled = False
			Else
				' The same release rules as in the Index = 9 block apply. Box 0 and then box 1 are
				' unchecked, and each is enabled only if nothing else is checked.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(0).Enabled = True
				End If
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				If chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(1).Enabled = True
				End If
				' The partner box 9 is always freed when box 10 is cleared.
				chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(9).Enabled = True
			End If
			'-----------------------------------------
		End If
		If Index = 11 Then 'Checkbox with -ICP 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Box 11 pairs with box 12 in the same way that 9 pairs with 10. It disables 0, 1
				' and 12 but not the 9/10 pair.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(0).Enabled = False
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(1).Enabled = False
				chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(12).Enabled = False
			Else
				' The same release rules as for box 9 apply. Example: with box 9 still checked,
				' clearing 11 leaves 0 and 1 disabled but frees 12.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(0).Enabled = True
				End If
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				If chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(1).Enabled = True
				End If
				' The partner box 12 is freed unconditionally.
				chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(12).Enabled = True
			End If
			'-----------------------------------------
		End If
		If Index = 12 Then 'Checkbox with -ICP 3 will only run if this CB is not selected.
			'-----------------------------------------
			If chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Box 12 mirrors box 11, with box 11 as its partner.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(0).Enabled = False
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(1).Enabled = False
				chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(11).Enabled = False
			Else
				' Boxes 0 and 1 are enabled again only when no other box in the array is checked.
				chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
				If chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(0).Enabled = True
				End If
				chkIFDefense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				If chkIFDefense(0).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(2).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(3).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(4).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(5).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(6).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(7).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(8).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(9).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(10).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Checked Or chkIFDefense(12).CheckState = System.Windows.Forms.CheckState.Checked Then
				Else
					chkIFDefense(1).Enabled = True
				End If
				' The partner box 11 is always unchecked and enabled when box 12 is cleared.
				chkIFDefense(11).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkIFDefense(11).Enabled = True
			End If
			'-----------------------------------------
		End If
	End Sub
End Class
