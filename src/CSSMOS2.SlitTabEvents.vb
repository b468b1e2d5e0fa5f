' Handles the slitting tab's input events: checking and loading the chosen pallet, then pushing
' derived values into the five result items SlitResultItem1 to SlitResultItem5. Leaving the pallet
' box checks the material's status, loads its details and use length, and sets a final outer
' diameter shared by every result item. Changes to quantity, cut length and total use length are
' passed to each item through its Change methods. The items raise events back, which recalculate
' total gain weight and remaining width. LastText on the pallet box holds the last accepted
' pallet.
Imports FenvoRix.ConnectionClass.ConnectionClass_SQL
Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    Private Sub Slit_TbxPalleteNoSearch_Leave(sender As Object, e As System.EventArgs) Handles Slit_TbxPalleteNoSearch.Leave
        If IsInMat(Slit_TbxPalleteNoSearch.Text) = False Then
            MessageBox.Show("Material is not yet received (RI2)")
            Exit Sub
        End If
        If IsOutMat(Slit_TbxPalleteNoSearch.Text) = True Then
            MessageBox.Show("Material is already used")
            Exit Sub
        End If


        ' The status checks above run before this comparison, so an unchanged pallet is still
        ' rechecked each time focus leaves, but nothing is reloaded.
        If Slit_TbxPalleteNoSearch.LastText = Slit_TbxPalleteNoSearch.Text Then Exit Sub
        ' Answering Yes loads the new pallet's details and use length but skips clearing the use
        ' and result fields. It also leaves total use length and the final OD as they were.
        If IsPalleteContainSameData(Slit_TbxPalleteNoSearch.LastText, Slit_TbxPalleteNoSearch.Text.Trim) Then
            If MessageBox.Show("New Selected Pallete can Replaceable the Old Pallete without Conflict." & vbCrLf & "Do you Want to Keep the Old Input?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Slit_TbxPalleteNoSearch.LastText = Slit_TbxPalleteNoSearch.Text
                GetMaterialDetail(Slit_TbxPalleteNoSearch.Text.Trim, "1")
                '===Set Use L
                Slit_TbxUseL.EditValue = PRemainCoilLength(Slit_TbxPalleteNoSearch.Text.Trim)
                Exit Sub
            End If

        End If


        ' An empty box also clears the results and resets LastText, so the next entry is treated
        ' as new.
        ClearSlitJob_MaterialUse()
        If Slit_TbxPalleteNoSearch.Text.Trim = "" Then
            Slit_TbxPalleteNoSearch.LastText = ""
            ClearSlitJob_MaterialResult()
            Exit Sub
        End If
        Slit_TbxPalleteNoSearch.LastText = Slit_TbxPalleteNoSearch.Text
        GetMaterialDetail(Slit_TbxPalleteNoSearch.Text.Trim, "1")
        '===Set Use L
        Slit_TbxUseL.EditValue = PRemainCoilLength(Slit_TbxPalleteNoSearch.Text.Trim)
        ClearSlitJob_MaterialResult()
        ' Total use length starts at the full use length. Setting it raises
        ' Slit_TbxTotalUseL_EditValueChanged, which passes it to each result item.
        Slit_TbxTotalUseL.EditValue = Slit_TbxUseL.EditValue

        Dim SplitSize As String = Slit_TbxMatSize.Text
        ' Width is the text before the first "X" in the material size, so "120X2" gives 120. Val
        ' returns 0 for non-numeric text.
        Dim OriginalCoilWidth As Decimal = Val(SplitSize.Split("X"c)(0))
        Dim FinalL As Decimal = Val(Slit_TbxUseL.Text.Trim)
        Dim WashID As Decimal = Val(Slit_TbxMatID.Text)
        ' Decimal.Round with no mode rounds to even, so 850.5 becomes 850.
        Dim FinalOD As String = Decimal.Round(GlobalFunction.FinalOD(FinalL, OriginalCoilWidth, WashID), 0).ToString

        SlitResultItem1.FinalOD = FinalOD
        SlitResultItem2.FinalOD = FinalOD
        SlitResultItem3.FinalOD = FinalOD
        SlitResultItem4.FinalOD = FinalOD
        SlitResultItem5.FinalOD = FinalOD

    End Sub

    Private Sub Slit_TbxUseQty_Leave(sender As Object, e As System.EventArgs) Handles Slit_TbxUseQty.Leave
        ' Weight is reset first so that the early exits below leave it at 0.
        Slit_TbxUseWt.EditValue = 0

        If Slit_TbxUseQty.Text.Trim = "" Then Slit_TbxUseQty.EditValue = 0 : Exit Sub

        ' After capping, the handler exits before weight and result items are updated, so they
        ' keep the old quantity until the box is left again.
        If Slit_TbxUseQty.EditValue > Slit_TbxMatRemainQty.EditValue Then
            MsgBox("Use Qty Must not More than Remain Qty.")
            Slit_TbxUseQty.EditValue = Slit_TbxMatRemainQty.EditValue
            Slit_TbxUseQty.Focus()
            Exit Sub
        End If

        If Slit_TbxMatRemainQty.Text.Trim = "" Or Val(Slit_TbxMatRemainQty.EditValue) = 0 Then
            Slit_TbxUseWt.EditValue = 0
        Else
            ' Weight is prorated by pieces: use qty × remain wt / remain qty, shown to three
            ' decimals. For example, 3 of 10 pieces weighing 250 gives 75.000. The check above
            ' prevents division by zero.
            Slit_TbxUseWt.Text = CType((Val(Slit_TbxUseQty.Text.Trim) * Val(Slit_TbxMatRemainWt.Text.Trim) / Val(Slit_TbxMatRemainQty.Text.Trim)), Decimal).ToString("0.000")
        End If

        SlitResultItem1.ChangeGainPC(CInt(Slit_TbxUseQty.EditValue))
        SlitResultItem2.ChangeGainPC(CInt(Slit_TbxUseQty.EditValue))
        SlitResultItem3.ChangeGainPC(CInt(Slit_TbxUseQty.EditValue))
        SlitResultItem4.ChangeGainPC(CInt(Slit_TbxUseQty.EditValue))
        SlitResultItem5.ChangeGainPC(CInt(Slit_TbxUseQty.EditValue))
    End Sub

    Private Sub Slit_SpnCutL_EditValueChanged(sender As Object, e As System.EventArgs) Handles Slit_SpnCutL.EditValueChanged
        Dim RemainWPerQty As Decimal = 0
        ' Per-piece weight stays 0 when the remaining quantity is blank or zero, which avoids
        ' dividing by zero.
        If Slit_TbxMatRemainQty.Text.Trim = "" Or Val(Slit_TbxMatRemainQty.EditValue) = 0 Then
        Else
            RemainWPerQty = CType((Val(Slit_TbxMatRemainWt.Text.Trim) / Val(Slit_TbxMatRemainQty.Text.Trim)), Decimal)
        End If

        SlitResultItem1.ChangeCutL(CInt(Slit_SpnCutL.EditValue), RemainWPerQty)
        SlitResultItem2.ChangeCutL(CInt(Slit_SpnCutL.EditValue), RemainWPerQty)
        SlitResultItem3.ChangeCutL(CInt(Slit_SpnCutL.EditValue), RemainWPerQty)
        SlitResultItem4.ChangeCutL(CInt(Slit_SpnCutL.EditValue), RemainWPerQty)
        SlitResultItem5.ChangeCutL(CInt(Slit_SpnCutL.EditValue), RemainWPerQty)
    End Sub

    Private Sub Slit_TbxTotalUseL_EditValueChanged(sender As Object, e As System.EventArgs) Handles Slit_TbxTotalUseL.EditValueChanged
        SlitResultItem1.ChangeUseL(CDec(Val(Slit_TbxTotalUseL.Text.Trim)))
        SlitResultItem2.ChangeUseL(CDec(Val(Slit_TbxTotalUseL.Text.Trim)))
        SlitResultItem3.ChangeUseL(CDec(Val(Slit_TbxTotalUseL.Text.Trim)))
        SlitResultItem4.ChangeUseL(CDec(Val(Slit_TbxTotalUseL.Text.Trim)))
        SlitResultItem5.ChangeUseL(CDec(Val(Slit_TbxTotalUseL.Text.Trim)))

        ' The keep-coil box shows only when total use length is below the full use length, meaning
        ' part of the coil is left over.
        If Val(Slit_TbxTotalUseL.Text.Trim) < Val(Slit_TbxUseL.Text.Trim) Then
            Slit_ChkKeepCoilToTM.Visible = True
        Else
            Slit_ChkKeepCoilToTM.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A gain weight change from any of the five items recomputes the total.
    ''' </summary>
    Private Sub SlitResultItem_GainWtChanged() Handles SlitResultItem3.GainWtChanged, SlitResultItem2.GainWtChanged, SlitResultItem1.GainWtChanged, SlitResultItem4.GainWtChanged, SlitResultItem5.GainWtChanged
        CalTotalSlitGainWt()
    End Sub

    ''' <summary>
    ''' A remaining width change from any of the five items triggers one shared recalculation.
    ''' </summary>
    Private Sub SlitResultItem1_RemainWidthChanged() Handles SlitResultItem3.RemainWidthChanged, SlitResultItem2.RemainWidthChanged, SlitResultItem1.RemainWidthChanged, SlitResultItem4.RemainWidthChanged, SlitResultItem5.RemainWidthChanged
        CalRemainWidth()
    End Sub

End Class
