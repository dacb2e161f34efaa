' Recomputes the calculated rows of DataGridView1 whenever the user leaves one of its cells, so
' totals follow edits as they are made. The handler first resets the row being left to the HtNor
' height and a regular Arial font of size FtSiz. It then picks at most one layout by the
' form-level RecFlg string, with AUDITFLG choosing between two layouts for some RecFlg values.
' Each layout overwrites fixed row indexes in the GrdAmt1, GrdAmt2 and GrdAmt3 columns with sums
' of other rows or differences between two cells. Within a layout the statements run in dependency
' order: later totals read subtotals written just above them.
Imports System.Data.SqlClient


Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    'datagrid cell leave
    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave

        'CALCULATE AND SHOW FIELDS WHICH ARE REQUIRED TO CALCULATE
        On Error Resume Next
        ' The whole handler runs under On Error Resume Next. A statement that throws is skipped
        ' and the next one runs: for example, ToString on a cell whose Value is Nothing, or a row
        ' index past the last grid row. The target cell then keeps its previous value, and every
        ' later total that reads it uses that older figure.
        If FntFlg = 0 Then
            ' FntFlg only moves from 0 to 1 here, on the first cell leave while it is 0. Later
            ' calls find it already 1 and leave it as it is.
            FntFlg = 1
        End If
        ' A new Font object is built on every cell leave from the current FtSiz value in points. A
        ' change to FtSiz between calls is therefore picked up the next time any cell is left.
        Dim Fnt1 As New Font("ARIAL", FtSiz, FontStyle.Regular, GraphicsUnit.Point)
        ' CurrentRow is still the row of the cell being left when CellLeave fires. That row ends
        ' up at the HtNor height and the regular font below, whatever its height or style was
        ' before.
        DataGridView1.CurrentRow.Height = HtNor
        DataGridView1.CurrentRow.DefaultCellStyle.Font = Fnt1

        ' Every calculation below reads cells through Val on the cell's string form. Val takes
        ' only the leading numeric part of the text. An empty cell gives 0, "12abc" gives 12, and
        ' "1,250" gives 1, because the comma ends the parse. Row indexes are fixed and zero-based,
        ' so inserting or removing a grid row for this layout shifts every formula that follows.
        If RecFlg = "P2A%" Then
            ' Row 3 adds rows 1 and 2 within each amount column. For example, 100 and 250 in
            ' GrdAmt1 give 350. Row 3 is read again at the end of this block, for rows 35 and 36.
            DataGridView1.Item("GrdAmt1", 3).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString)
            DataGridView1.Item("GrdAmt2", 3).Value = Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString)
            ' Rows 7 and 8 are summed into row 9 for both columns. This must happen before row 10
            ' below reads row 9.
            DataGridView1.Item("GrdAmt1", 9).Value = Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString)
            DataGridView1.Item("GrdAmt2", 9).Value = Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString)
            ' Row 10 is a cross-column difference stored only in GrdAmt1: GrdAmt1 of row 9 minus
            ' GrdAmt2 of row 9. For example, 900 minus 400 gives 500. GrdAmt2 of row 10 is not
            ' written here.
            DataGridView1.Item("GrdAmt1", 10).Value = Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString)
            ' Rows 11 and 12 together split row 10, and whichever of the two the user did not just
            ' leave is recomputed. Leaving row 11 with 200 entered, when row 10 holds 500, sets
            ' row 12 to 300. Leaving any other row sets row 11 to row 10 minus row 12. Either way,
            ' row 11 plus row 12 equals row 10.
            If DataGridView1.CurrentRow.Index = 11 Then
                DataGridView1.Item("GrdAmt1", 12).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString)
            Else
                ' This branch also runs when the user leaves a row unrelated to rows 11 and 12.
                ' Row 11 is then refreshed from the current rows 10 and 12, so a change to row 7
                ' or row 8 flows through to row 11.
                DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            End If

            ' Rows 15 and 16 are summed into row 17, and row 17 plus row 18 then gives row 19.
            ' This order is required because row 19 reads the row 17 value computed on the line
            ' just before it.
            DataGridView1.Item("GrdAmt1", 17).Value = Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 16).Value.ToString)
            DataGridView1.Item("GrdAmt2", 17).Value = Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 16).Value.ToString)
            DataGridView1.Item("GrdAmt1", 19).Value = Val(DataGridView1.Item("GrdAmt1", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString)
            DataGridView1.Item("GrdAmt2", 19).Value = Val(DataGridView1.Item("GrdAmt2", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString)
            ' Row 20 takes the GrdAmt1-minus-GrdAmt2 difference of row 19, using the same pattern
            ' as row 10 above.
            DataGridView1.Item("GrdAmt1", 20).Value = Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 19).Value.ToString)
            ' Rows 22 and 23 are summed into row 24 for both columns. Row 25 is then the
            ' cross-column difference of row 24.
            DataGridView1.Item("GrdAmt1", 24).Value = Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 23).Value.ToString)
            DataGridView1.Item("GrdAmt2", 24).Value = Val(DataGridView1.Item("GrdAmt2", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 23).Value.ToString)
            DataGridView1.Item("GrdAmt1", 25).Value = Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString)
            ' Rows 28 and 31 are differences of the single rows directly above them (27 and 30).
            ' Those rows are taken as entered, with no subtotal step.
            DataGridView1.Item("GrdAmt1", 28).Value = Val(DataGridView1.Item("GrdAmt1", 27).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 27).Value.ToString)
            DataGridView1.Item("GrdAmt1", 31).Value = Val(DataGridView1.Item("GrdAmt1", 30).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 30).Value.ToString)
            ' Row 32 sums the gross subtotal rows 9, 19, 24, 27 and 30 within each column. All of
            ' these rows have been refreshed above, except rows 27 and 30, which are input rows.
            DataGridView1.Item("GrdAmt1", 32).Value = Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 27).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 30).Value.ToString)
            DataGridView1.Item("GrdAmt2", 32).Value = Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 27).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 30).Value.ToString)
            ' Row 33 adds the difference rows 10, 20, 25, 28 and 31. For example, 500, 120, 0, 30
            ' and 50 give 700 in GrdAmt1. For GrdAmt2 the same rows are summed, but their GrdAmt2
            ' cells are not written in this block, so the values already in the grid are used.
            DataGridView1.Item("GrdAmt1", 33).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 25).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 28).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 31).Value.ToString)
            DataGridView1.Item("GrdAmt2", 33).Value = Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 25).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 28).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 31).Value.ToString)
            ' Row 35 combines row 3, row 33 and row 34 within each column. Row 34 is not computed
            ' here and is used as entered.
            DataGridView1.Item("GrdAmt1", 35).Value = Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 33).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 34).Value.ToString)
            DataGridView1.Item("GrdAmt2", 35).Value = Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 33).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 34).Value.ToString)

            ' Row 36 crosses columns: GrdAmt1 of row 35 minus GrdAmt2 of row 3. With 2000 and 350
            ' the result is 1650. It must follow the two lines above, which refresh both inputs.
            DataGridView1.Item("GrdAmt1", 36).Value = Val(DataGridView1.Item("GrdAmt1", 35).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString)

        End If

        ' This layout starts at row 0. Row 2 is the sum of rows 0 and 1 within each column, for
        ' example 40 plus 60 gives 100.
        If RecFlg = "P2B%" Then
            DataGridView1.Item("GrdAmt1", 2).Value = Val(DataGridView1.Item("GrdAmt1", 0).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString)
            DataGridView1.Item("GrdAmt2", 2).Value = Val(DataGridView1.Item("GrdAmt2", 0).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString)
            ' Row 6 is the GrdAmt1-minus-GrdAmt2 difference of row 5. Row 5 itself is an input row
            ' in this layout and is not recalculated.
            DataGridView1.Item("GrdAmt1", 6).Value = Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString)
            ' Row 13 sums rows 8 to 12 in each column. Row 14, on the next lines, is then the
            ' cross-column difference of row 13, so row 13 must be written first.
            DataGridView1.Item("GrdAmt1", 13).Value = Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            DataGridView1.Item("GrdAmt2", 13).Value = Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 12).Value.ToString)
            DataGridView1.Item("GrdAmt1", 14).Value = Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 13).Value.ToString)
            ' Rows 16 and 17 are summed into row 18, and row 19 is the difference of row 18. The
            ' pairing follows the same pattern as rows 13 and 14.
            DataGridView1.Item("GrdAmt1", 18).Value = Val(DataGridView1.Item("GrdAmt1", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 17).Value.ToString)
            DataGridView1.Item("GrdAmt2", 18).Value = Val(DataGridView1.Item("GrdAmt2", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 17).Value.ToString)
            DataGridView1.Item("GrdAmt1", 19).Value = Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString)
            ' Rows 22, 25 and 28 are differences of the single input rows 21, 24 and 27 directly
            ' above them.
            DataGridView1.Item("GrdAmt1", 22).Value = Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 21).Value.ToString)
            DataGridView1.Item("GrdAmt1", 25).Value = Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString)
            DataGridView1.Item("GrdAmt1", 28).Value = Val(DataGridView1.Item("GrdAmt1", 27).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 27).Value.ToString)
            ' Row 29 sums the gross rows 5, 13, 18, 21, 24 and 27. Rows 13 and 18 were refreshed
            ' earlier in this block, and the others are inputs.
            DataGridView1.Item("GrdAmt1", 29).Value = Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 27).Value.ToString)
            DataGridView1.Item("GrdAmt2", 29).Value = Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 13).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 27).Value.ToString)
            ' Row 30 sums the difference rows 6, 14, 19, 22, 25 and 28. In GrdAmt2 those rows are
            ' not written by this block, so row 30's GrdAmt2 totals whatever those cells already
            ' hold.
            DataGridView1.Item("GrdAmt1", 30).Value = Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 25).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 28).Value.ToString)
            DataGridView1.Item("GrdAmt2", 30).Value = Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 14).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 25).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 28).Value.ToString)

        End If
        ' This layout and the next both apply when RecFlg is "P2%", and AUDITFLG decides between
        ' them. The two are identical up to the row 11/12 split and differ from row 14 onward.
        If RecFlg = "P2%" And AUDITFLG = 1 Then      'AUDIT GRID
            ' Rows 7 and 8 are summed into row 9 for both columns, and row 10 then takes the
            ' difference of row 9. This step is the same as in the "P2A%" layout.
            DataGridView1.Item("GrdAmt1", 9).Value = Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString)
            DataGridView1.Item("GrdAmt2", 9).Value = Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString)
            DataGridView1.Item("GrdAmt1", 10).Value = Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString)
            ' This is the same balancing rule as above: leaving row 11 recomputes row 12, and
            ' leaving any other row recomputes row 11. This keeps row 11 plus row 12 equal to row
            ' 10.
            If DataGridView1.CurrentRow.Index = 11 Then
                DataGridView1.Item("GrdAmt1", 12).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString)
            Else
                DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            End If
            ' Row 15 is the cross-column difference of row 14. Row 14 is an input row here. Row 15
            ' must be written before row 17 below reads it.
            DataGridView1.Item("GrdAmt1", 15).Value = Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 14).Value.ToString)
            ' Row 16 adds the gross rows 9 and 14 within each column. Row 17, on the following
            ' lines, adds the difference rows 10 and 15.
            DataGridView1.Item("GrdAmt1", 16).Value = Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString)
            DataGridView1.Item("GrdAmt2", 16).Value = Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 14).Value.ToString)
            DataGridView1.Item("GrdAmt1", 17).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString)
            DataGridView1.Item("GrdAmt2", 17).Value = Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString)
            ' Row 19 adds input rows 1 to 4 to the combined row 17 and input row 18. For example,
            ' 10, 20, 30, 40, 500 and 5 give 605.
            DataGridView1.Item("GrdAmt1", 19).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString)
            DataGridView1.Item("GrdAmt2", 19).Value = Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString)
        End If
        ' This is the second "P2%" layout, with more rows. Every statement addresses rows up to
        ' 34, so a grid with fewer rows makes those statements fail and be skipped under the error
        ' mode above.
        If RecFlg = "P2%" And AUDITFLG = 2 Then      'AUDIT GRID
            DataGridView1.Item("GrdAmt1", 9).Value = Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString)
            DataGridView1.Item("GrdAmt2", 9).Value = Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString)
            DataGridView1.Item("GrdAmt1", 10).Value = Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString)
            If DataGridView1.CurrentRow.Index = 11 Then
                DataGridView1.Item("GrdAmt1", 12).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString)
            Else
                DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            End If
            ' Rows 14 and 15 are summed into row 16, and row 16 plus row 17 then gives row 18.
            ' This is a two-level subtotal whose order must be kept.
            DataGridView1.Item("GrdAmt1", 16).Value = Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString)
            DataGridView1.Item("GrdAmt2", 16).Value = Val(DataGridView1.Item("GrdAmt2", 14).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString)
            DataGridView1.Item("GrdAmt1", 18).Value = Val(DataGridView1.Item("GrdAmt1", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 17).Value.ToString)
            DataGridView1.Item("GrdAmt2", 18).Value = Val(DataGridView1.Item("GrdAmt2", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 17).Value.ToString)
            ' Row 19 is the GrdAmt1-minus-GrdAmt2 difference of the row 18 subtotal just computed.
            DataGridView1.Item("GrdAmt1", 19).Value = Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString)
            ' Rows 21 and 22 are summed into row 23, and row 24 is then the difference of row 23.
            DataGridView1.Item("GrdAmt1", 23).Value = Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString)
            DataGridView1.Item("GrdAmt2", 23).Value = Val(DataGridView1.Item("GrdAmt2", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 22).Value.ToString)
            DataGridView1.Item("GrdAmt1", 24).Value = Val(DataGridView1.Item("GrdAmt1", 23).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 23).Value.ToString)
            ' Rows 27 and 30 are differences of the single input rows 26 and 29.
            DataGridView1.Item("GrdAmt1", 27).Value = Val(DataGridView1.Item("GrdAmt1", 26).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 26).Value.ToString)
            DataGridView1.Item("GrdAmt1", 30).Value = Val(DataGridView1.Item("GrdAmt1", 29).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 29).Value.ToString)
            ' Row 31 sums the gross rows 9, 18, 23, 26 and 29 within each column.
            DataGridView1.Item("GrdAmt1", 31).Value = Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 23).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 26).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 29).Value.ToString)
            DataGridView1.Item("GrdAmt2", 31).Value = Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 23).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 26).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 29).Value.ToString)
            ' Row 32 sums the difference rows 10, 19, 24, 27 and 30. In GrdAmt2 it adds the cells
            ' of those rows as they stand, because only their GrdAmt1 cells are written here.
            DataGridView1.Item("GrdAmt1", 32).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 27).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 30).Value.ToString)
            DataGridView1.Item("GrdAmt2", 32).Value = Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 27).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 30).Value.ToString)

            ' Row 34 adds input rows 1 to 4, row 32 and row 33. Row 33 is not calculated and is
            ' used as entered.
            DataGridView1.Item("GrdAmt1", 34).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 32).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 33).Value.ToString)
            DataGridView1.Item("GrdAmt2", 34).Value = Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 32).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 33).Value.ToString)

        End If

        ' This layout follows the same plan as "P2A%", shifted one row down. Rows 7, 8 and 9 are
        ' summed into row 10, for example 100, 200 and 300 give 600, and row 11 is then the
        ' difference of row 10.
        If RecFlg = "P3%" Then       'AUDIT GRID
            DataGridView1.Item("GrdAmt1", 10).Value = Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString)
            DataGridView1.Item("GrdAmt2", 10).Value = Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString)
            DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString)
            ' The balancing pair here is rows 12 and 13, splitting row 11. Leaving row 12
            ' recomputes row 13. Leaving any other row recomputes row 12 as row 11 minus row 13.
            If DataGridView1.CurrentRow.Index = 12 Then
                DataGridView1.Item("GrdAmt1", 13).Value = Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            Else
                DataGridView1.Item("GrdAmt1", 12).Value = Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString)
            End If
            ' Rows 15 and 16 are summed into row 17, and row 17 plus row 18 gives row 19. Row 20
            ' is the difference of row 19.
            DataGridView1.Item("GrdAmt1", 17).Value = Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 16).Value.ToString)
            DataGridView1.Item("GrdAmt2", 17).Value = Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 16).Value.ToString)
            DataGridView1.Item("GrdAmt1", 19).Value = Val(DataGridView1.Item("GrdAmt1", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString)
            DataGridView1.Item("GrdAmt2", 19).Value = Val(DataGridView1.Item("GrdAmt2", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString)
            DataGridView1.Item("GrdAmt1", 20).Value = Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 19).Value.ToString)
            ' Rows 22 and 23 are summed into row 24, and row 25 is the difference of row 24.
            DataGridView1.Item("GrdAmt1", 24).Value = Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 23).Value.ToString)
            DataGridView1.Item("GrdAmt2", 24).Value = Val(DataGridView1.Item("GrdAmt2", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 23).Value.ToString)
            DataGridView1.Item("GrdAmt1", 25).Value = Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString)
            ' Rows 28 and 31 are differences of input rows 27 and 30.
            DataGridView1.Item("GrdAmt1", 28).Value = Val(DataGridView1.Item("GrdAmt1", 27).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 27).Value.ToString)
            DataGridView1.Item("GrdAmt1", 31).Value = Val(DataGridView1.Item("GrdAmt1", 30).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 30).Value.ToString)
            ' Row 32 sums rows 10, 19, 24, 27 and 30. Row 19 is used here, the outer subtotal, not
            ' row 17.
            DataGridView1.Item("GrdAmt1", 32).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 27).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 30).Value.ToString)
            DataGridView1.Item("GrdAmt2", 32).Value = Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 27).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 30).Value.ToString)
            ' Row 33 sums the difference rows 11, 20, 25, 28 and 31 in each column.
            DataGridView1.Item("GrdAmt1", 33).Value = Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 25).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 28).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 31).Value.ToString)
            DataGridView1.Item("GrdAmt2", 33).Value = Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 25).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 28).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 31).Value.ToString)
            ' Row 35 adds input rows 1 to 4, the row 33 total just refreshed, and the entered row
            ' 34.
            DataGridView1.Item("GrdAmt1", 35).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 33).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 34).Value.ToString)
            DataGridView1.Item("GrdAmt2", 35).Value = Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 33).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 34).Value.ToString)

        End If
        ' This is the shortest layout, with rows up to 8 only. Row 3 takes the cross-column
        ' difference of row 2, for example 1000 minus 200 gives 800.
        If RecFlg = "S2%" And AUDITFLG = 1 Then
            DataGridView1.Item("GrdAmt1", 3).Value = Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString)   'taxable amount
            ' Row 6 is the difference of row 5, following the same pattern as row 3.
            DataGridView1.Item("GrdAmt1", 6).Value = Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString)
            ' Row 7 adds rows 2 and 5 separately in each column.
            DataGridView1.Item("GrdAmt1", 7).Value = Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString)   'exempt sales
            DataGridView1.Item("GrdAmt2", 7).Value = Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString)
            ' Row 8 adds the difference rows 3 and 6. GrdAmt2 of rows 3 and 6 is not written here,
            ' so row 8's GrdAmt2 sums the values already in the grid.
            DataGridView1.Item("GrdAmt1", 8).Value = Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString)   'VAT payable
            DataGridView1.Item("GrdAmt2", 8).Value = Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString)
        End If
        ' Row 3 is the difference of row 2. Rows 5 to 9 are then summed into row 10 for both
        ' columns, for example 10, 20, 30, 40 and 50 give 150, and row 11 is the difference of row
        ' 10.
        If RecFlg = "S2%" And AUDITFLG = 2 Then
            DataGridView1.Item("GrdAmt1", 3).Value = Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString)   'taxable amount
            DataGridView1.Item("GrdAmt1", 10).Value = Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString)
            DataGridView1.Item("GrdAmt2", 10).Value = Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString)
            DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString)

            ' Rows 13 and 14 are summed into row 15, and row 16 is the difference of row 15.
            DataGridView1.Item("GrdAmt1", 15).Value = Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString)
            DataGridView1.Item("GrdAmt2", 15).Value = Val(DataGridView1.Item("GrdAmt2", 13).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 14).Value.ToString)
            DataGridView1.Item("GrdAmt1", 16).Value = Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString)
            ' Rows 19, 22 and 25 are differences of the single input rows 18, 21 and 24.
            DataGridView1.Item("GrdAmt1", 19).Value = Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString)
            DataGridView1.Item("GrdAmt1", 22).Value = Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 21).Value.ToString)
            DataGridView1.Item("GrdAmt1", 25).Value = Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString)
            ' Row 26 sums the gross rows 2, 10, 15, 18, 21 and 24 within each column.
            DataGridView1.Item("GrdAmt1", 26).Value = Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString)
            DataGridView1.Item("GrdAmt2", 26).Value = Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString)
            ' Row 27 sums the difference rows 3, 11, 16, 19, 22 and 25, and is written only in
            ' GrdAmt1 in this layout. The "S3%" layout below also writes its GrdAmt2.
            DataGridView1.Item("GrdAmt1", 27).Value = Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 25).Value.ToString)

        End If
        ' This layout applies for any AUDITFLG. Its formulas match the AUDITFLG 2 "S2%" layout row
        ' for row, up to row 27.
        If RecFlg = "S3%" Then
            DataGridView1.Item("GrdAmt1", 3).Value = Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString)   'taxable amount

            ' Rows 5 to 9 are summed into row 10 in both columns, and row 11 on the next line is
            ' their cross-column difference.
            DataGridView1.Item("GrdAmt1", 10).Value = Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString)
            DataGridView1.Item("GrdAmt2", 10).Value = Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString)
            DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString)

            ' Rows 13 and 14 are summed into row 15, and row 16 is the difference of row 15.
            DataGridView1.Item("GrdAmt1", 15).Value = Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString)
            DataGridView1.Item("GrdAmt2", 15).Value = Val(DataGridView1.Item("GrdAmt2", 13).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 14).Value.ToString)
            DataGridView1.Item("GrdAmt1", 16).Value = Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString)


            ' Row 19 is the difference of input row 18.
            DataGridView1.Item("GrdAmt1", 19).Value = Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString)

            ' Row 22 is the difference of input row 21.
            DataGridView1.Item("GrdAmt1", 22).Value = Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 21).Value.ToString)


            ' Row 25 is the difference of input row 24.
            DataGridView1.Item("GrdAmt1", 25).Value = Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString)

            ' Row 26 sums the gross rows 2, 10, 15, 18, 21 and 24 in each column.
            DataGridView1.Item("GrdAmt1", 26).Value = Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString)
            DataGridView1.Item("GrdAmt2", 26).Value = Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 15).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 24).Value.ToString)
            DataGridView1.Item("GrdAmt1", 27).Value = Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 25).Value.ToString)
            ' The GrdAmt2 cells of rows 3, 11, 16, 19, 22 and 25 are not written anywhere in this
            ' block. Row 27's GrdAmt2 therefore totals those cells as they currently stand.
            DataGridView1.Item("GrdAmt2", 27).Value = Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 25).Value.ToString)
        End If

        ' Row 9 sums rows 6, 7 and 8 in four columns, including the text column GrdTxt1. Because
        ' Val is used, a text cell that does not start with a number adds 0. For example, "5", "x"
        ' and "" give 5.
        If RecFlg = "P46%" Then      'HAS CHANGE
            DataGridView1.Item("GrdAmt1", 9).Value = Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString)
            DataGridView1.Item("GrdAmt2", 9).Value = Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString)
            DataGridView1.Item("GrdAmt3", 9).Value = Val(DataGridView1.Item("GrdAmt3", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 8).Value.ToString)
            DataGridView1.Item("GrdTxt1", 9).Value = Val(DataGridView1.Item("GrdTxt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdTxt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdTxt1", 8).Value.ToString)
        End If


        ' This layout is three columns wide. Rows 3 to 10 are summed into row 11 for GrdAmt1 and
        ' GrdAmt2, for example eight rows of 100 give 800.
        If RecFlg = "P31%" And AUDITFLG = 1 Then      'AUDIT GRID
            DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString)
            DataGridView1.Item("GrdAmt2", 11).Value = Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString)
            ' GrdAmt3 of row 11 adds only rows 3 to 6, unlike the other two columns, which add
            ' rows 3 to 10.
            DataGridView1.Item("GrdAmt3", 11).Value = Val(DataGridView1.Item("GrdAmt3", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 6).Value.ToString)
            ' Row 13 is a same-column difference, row 11 minus row 12 in each column, unlike the
            ' cross-column differences in the earlier layouts.
            DataGridView1.Item("GrdAmt1", 13).Value = Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            DataGridView1.Item("GrdAmt2", 13).Value = Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 12).Value.ToString)
            DataGridView1.Item("GrdAmt3", 13).Value = Val(DataGridView1.Item("GrdAmt3", 11).Value.ToString) - Val(DataGridView1.Item("GrdAmt3", 12).Value.ToString)
            'INPUT TAX
            DataGridView1.Item("GrdAmt1", 22).Value = Val(DataGridView1.Item("GrdAmt1", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString)
            ' GrdAmt3 of row 22 sums rows 16 to 19, while the GrdAmt1 line above sums rows 16 to
            ' 21. GrdAmt2 of row 22 is not written.
            DataGridView1.Item("GrdAmt3", 22).Value = Val(DataGridView1.Item("GrdAmt3", 16).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 19).Value.ToString)
            ' Row 23 subtracts the row 13 result from the row 22 total within a column. For
            ' example, 800 minus 500 gives 300. Both inputs are refreshed above, so this line must
            ' stay after them.
            DataGridView1.Item("GrdAmt1", 23).Value = Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString)
            DataGridView1.Item("GrdAmt3", 23).Value = Val(DataGridView1.Item("GrdAmt3", 22).Value.ToString) - Val(DataGridView1.Item("GrdAmt3", 13).Value.ToString)
        ElseIf RecFlg = "P32%" And AUDITFLG = 1 Then
            ' This branch is tested only when the "P31%" branch above did not match. Row 3 is the
            ' sum of rows 1 and 2 in all three columns.
            DataGridView1.Item("GrdAmt1", 3).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString)
            DataGridView1.Item("GrdAmt2", 3).Value = Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString)
            DataGridView1.Item("GrdAmt3", 3).Value = Val(DataGridView1.Item("GrdAmt3", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 2).Value.ToString)
            ' Row 11 sums rows 5 to 10 in each of the three columns. Row 4 is outside both sums.
            DataGridView1.Item("GrdAmt1", 11).Value = Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString)
            DataGridView1.Item("GrdAmt2", 11).Value = Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString)
            DataGridView1.Item("GrdAmt3", 11).Value = Val(DataGridView1.Item("GrdAmt3", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 10).Value.ToString)
        End If


        ' This is the AUDITFLG 2 form of "P31%", one row longer. Rows 3 to 11 are summed into row
        ' 12 in all three columns over the same range.
        If RecFlg = "P31%" And AUDITFLG = 2 Then      'AUDIT GRID
            DataGridView1.Item("GrdAmt1", 12).Value = Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString)
            DataGridView1.Item("GrdAmt2", 12).Value = Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString)
            DataGridView1.Item("GrdAmt3", 12).Value = Val(DataGridView1.Item("GrdAmt3", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 11).Value.ToString)
            ' Row 14 is row 12 minus row 13 within each column. For example, 900 minus 150 gives
            ' 750.
            DataGridView1.Item("GrdAmt1", 14).Value = Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString)
            DataGridView1.Item("GrdAmt2", 14).Value = Val(DataGridView1.Item("GrdAmt2", 12).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 13).Value.ToString)
            DataGridView1.Item("GrdAmt3", 14).Value = Val(DataGridView1.Item("GrdAmt3", 12).Value.ToString) - Val(DataGridView1.Item("GrdAmt3", 13).Value.ToString)
            'INPUT TAX
            DataGridView1.Item("GrdAmt1", 24).Value = Val(DataGridView1.Item("GrdAmt1", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 23).Value.ToString)
            ' In this layout GrdAmt3 of row 24 sums the same rows 17 to 23 as GrdAmt1 on the line
            ' above. GrdAmt2 of row 24 is left as is.
            DataGridView1.Item("GrdAmt3", 24).Value = Val(DataGridView1.Item("GrdAmt3", 17).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 23).Value.ToString)
            ' Row 25 is the row 24 total minus the row 14 result, per column. It must follow both
            ' because it reads them.
            DataGridView1.Item("GrdAmt1", 25).Value = Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString)
            DataGridView1.Item("GrdAmt3", 25).Value = Val(DataGridView1.Item("GrdAmt3", 24).Value.ToString) - Val(DataGridView1.Item("GrdAmt3", 14).Value.ToString)
        ElseIf RecFlg = "P32%" And AUDITFLG = 2 Then
            ' Only GrdAmt1 is calculated here: row 6 is the sum of rows 1 to 5.
            DataGridView1.Item("GrdAmt1", 6).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString)
        ElseIf RecFlg = "P33%" And AUDITFLG = 2 Then
            ' Row 5 is the sum of rows 1 to 4 in each of the three columns. Row 6 is not part of
            ' either total.
            DataGridView1.Item("GrdAmt1", 5).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString)
            DataGridView1.Item("GrdAmt2", 5).Value = Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString)
            DataGridView1.Item("GrdAmt3", 5).Value = Val(DataGridView1.Item("GrdAmt3", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 4).Value.ToString)

            ' Row 13 is the sum of rows 7 to 12 in each of the three columns.
            DataGridView1.Item("GrdAmt1", 13).Value = Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            DataGridView1.Item("GrdAmt2", 13).Value = Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 12).Value.ToString)
            DataGridView1.Item("GrdAmt3", 13).Value = Val(DataGridView1.Item("GrdAmt3", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 12).Value.ToString)
        End If

        ' This layout applies for any AUDITFLG. Rows 3 to 12 are summed into row 13 in all three
        ' columns. For example, ten rows of 50 give 500.
        If RecFlg = "P51%" Then      'HAS CHANGE
            DataGridView1.Item("GrdAmt1", 13).Value = Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString)
            DataGridView1.Item("GrdAmt2", 13).Value = Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 12).Value.ToString)
            DataGridView1.Item("GrdAmt3", 13).Value = Val(DataGridView1.Item("GrdAmt3", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 6).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 12).Value.ToString)
            ' Row 15 is the row 13 total minus row 14, per column.
            DataGridView1.Item("GrdAmt1", 15).Value = Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 14).Value.ToString)
            DataGridView1.Item("GrdAmt2", 15).Value = Val(DataGridView1.Item("GrdAmt2", 13).Value.ToString) - Val(DataGridView1.Item("GrdAmt2", 14).Value.ToString)
            DataGridView1.Item("GrdAmt3", 15).Value = Val(DataGridView1.Item("GrdAmt3", 13).Value.ToString) - Val(DataGridView1.Item("GrdAmt3", 14).Value.ToString)
            ' Row 25 sums rows 18 to 24, in GrdAmt1 here and in GrdAmt3 on the next line. GrdAmt2
            ' of row 25 is not written.
            DataGridView1.Item("GrdAmt1", 25).Value = Val(DataGridView1.Item("GrdAmt1", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 23).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 24).Value.ToString)
            DataGridView1.Item("GrdAmt3", 25).Value = Val(DataGridView1.Item("GrdAmt3", 18).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 19).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 20).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 21).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 22).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 23).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 24).Value.ToString)
            ' Row 26 is the row 25 total minus the row 15 result. For example, 700 minus 450 gives
            ' 250.
            DataGridView1.Item("GrdAmt1", 26).Value = Val(DataGridView1.Item("GrdAmt1", 25).Value.ToString) - Val(DataGridView1.Item("GrdAmt1", 15).Value.ToString)
            DataGridView1.Item("GrdAmt3", 26).Value = Val(DataGridView1.Item("GrdAmt3", 25).Value.ToString) - Val(DataGridView1.Item("GrdAmt3", 15).Value.ToString)
        ElseIf RecFlg = "P52%" Then
            ' Only GrdAmt1 is calculated in this layout: row 7 is the sum of rows 1 to 6.
            DataGridView1.Item("GrdAmt1", 7).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 5).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 6).Value.ToString)
        ElseIf RecFlg = "P53%" Then
            ' Row 5 is the sum of rows 1 to 4 in all three columns. Row 6 sits between the two
            ' totals and is not read.
            DataGridView1.Item("GrdAmt1", 5).Value = Val(DataGridView1.Item("GrdAmt1", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 4).Value.ToString)
            DataGridView1.Item("GrdAmt2", 5).Value = Val(DataGridView1.Item("GrdAmt2", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 4).Value.ToString)
            DataGridView1.Item("GrdAmt3", 5).Value = Val(DataGridView1.Item("GrdAmt3", 1).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 2).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 3).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 4).Value.ToString)

            ' Row 14 is the sum of rows 7 to 13 in each of the three columns. This is the last
            ' calculation the handler makes.
            DataGridView1.Item("GrdAmt1", 14).Value = Val(DataGridView1.Item("GrdAmt1", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 12).Value.ToString) + Val(DataGridView1.Item("GrdAmt1", 13).Value.ToString)
            DataGridView1.Item("GrdAmt2", 14).Value = Val(DataGridView1.Item("GrdAmt2", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 12).Value.ToString) + Val(DataGridView1.Item("GrdAmt2", 13).Value.ToString)
            DataGridView1.Item("GrdAmt3", 14).Value = Val(DataGridView1.Item("GrdAmt3", 7).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 8).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 9).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 10).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 11).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 12).Value.ToString) + Val(DataGridView1.Item("GrdAmt3", 13).Value.ToString)
        End If

    End Sub


End Class
