Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.Office.Interop

Partial Public Class frmGL
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Places the five text boxes of one month at a grid cell. mon picks the month (1 = Jan through
    ''' 12 = Dec), r indexes Aryrow and C indexes AryCol. Only the history box is positioned from
    ''' the arrays. The budget, prior-year history, prior-year budget and projected budget boxes
    ''' then copy its Location and Size, so all five end up stacked exactly on top of each other.
    ''' For example, MoveField(3, 2, 4) with AryCol(4) = 300 and Aryrow(2) = 120 puts all five March
    ''' boxes at (300, 120) with Hist_MarTextBox's current size.
    ''' </summary>
    Public Sub MoveField(ByVal mon As Integer, ByVal r As Integer, ByVal C As Integer)
        ' A mon outside 1 to 12 matches no Case, so nothing moves and no error is raised.
        Select Case mon
            Case 1 'Jan
                ' The history box must be placed before the copies below, because they read its
                ' Location. Moving those lines above this one would leave the companions at its
                ' previous position. Left and Top are set one at a time, so the box briefly sits
                ' at the new column and the old row.
                Hist_JanTextBox.Left = AryCol(C)
                Hist_JanTextBox.Top = Aryrow(r)
                ' Size and Location are structures, so each companion gets a snapshot. Moving or
                ' resizing the history box later does not carry over until MoveField is called
                ' again for this month. The history box's own size is never changed here, and
                ' whatever it already is becomes the size of all five.
                Budg_JanTextBox.Size = Hist_JanTextBox.Size                   '//Move Budget to Same position as history
                ' The boxes now overlap completely. This method changes neither Visible nor
                ' z-order, so which box shows is not decided here.
                Budg_JanTextBox.Location = Hist_JanTextBox.Location
                Prev_Hist_JanTextBox.Size = Hist_JanTextBox.Size                    '//Move Budget to Same position as history
                Prev_Hist_JanTextBox.Location = Hist_JanTextBox.Location

                Prev_Budg_JanTextBox.Size = Hist_JanTextBox.Size                    '//Move Budget to Same position as history
                Prev_Budg_JanTextBox.Location = Hist_JanTextBox.Location

                ' Location is set before Size here, unlike the other months. Both values come from
                ' the history box, so the order makes no difference to the result.
                Proj_Budg_JanTextBox.Location = Hist_JanTextBox.Location      '//Move Proj-Budget to Same position as history
                Proj_Budg_JanTextBox.Size = Hist_JanTextBox.Size
            Case 2 'Feb
                Hist_FebTextBox.Left = AryCol(C)
                Hist_FebTextBox.Top = Aryrow(r)

                Budg_FebTextBox.Size = Hist_FebTextBox.Size                   '//Move Budget to Same position as history
                Budg_FebTextBox.Location = Hist_FebTextBox.Location
                Prev_Hist_FebTextBox.Size = Hist_FebTextBox.Size                    '//Move Budget to Same position as history
                Prev_Hist_FebTextBox.Location = Hist_FebTextBox.Location

                Prev_Budg_FebTextBox.Size = Hist_FebTextBox.Size                  '//Move Budget to Same position as history
                Prev_Budg_FebTextBox.Location = Hist_FebTextBox.Location

                Proj_Budg_FebTextBox.Size = Hist_FebTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_FebTextBox.Location = Hist_FebTextBox.Location

            Case 3 'Mar
                Hist_MarTextBox.Left = AryCol(C)
                Hist_MarTextBox.Top = Aryrow(r)

                Budg_MarTextBox.Size = Hist_MarTextBox.Size                   '//Move Budget to Same position as history
                Budg_MarTextBox.Location = Hist_MarTextBox.Location

                Prev_Hist_MarTextBox.Size = Hist_MarTextBox.Size                 '//Move Budget to Same position as history
                Prev_Hist_MarTextBox.Location = Hist_MarTextBox.Location

                Prev_Budg_MarTextBox.Size = Hist_MarTextBox.Size               '//Move Budget to Same position as history
                Prev_Budg_MarTextBox.Location = Hist_MarTextBox.Location

                Proj_Budg_MarTextBox.Size = Hist_MarTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_MarTextBox.Location = Hist_MarTextBox.Location
            Case 4 'Apr
                Hist_AprTextBox.Left = AryCol(C)
                Hist_AprTextBox.Top = Aryrow(r)

                Budg_AprTextBox.Size = Hist_AprTextBox.Size                   '//Move Budget to Same position as history
                Budg_AprTextBox.Location = Hist_AprTextBox.Location
                Prev_Hist_AprTextBox.Size = Hist_AprTextBox.Size                 '//Move Budget to Same position as history
                Prev_Hist_AprTextBox.Location = Hist_AprTextBox.Location

                Prev_Budg_AprTextBox.Size = Hist_AprTextBox.Size                   '//Move Budget to Same position as history
                Prev_Budg_AprTextBox.Location = Hist_AprTextBox.Location

                Proj_Budg_AprTextBox.Size = Hist_AprTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_AprTextBox.Location = Hist_AprTextBox.Location
            Case 5 'May
                Hist_MayTextBox.Left = AryCol(C)
                Hist_MayTextBox.Top = Aryrow(r)

                Budg_MayTextBox.Size = Hist_MayTextBox.Size                 '//Move Budget to Same position as history
                Budg_MayTextBox.Location = Hist_MayTextBox.Location
                Prev_Hist_MayTextBox.Size = Hist_MayTextBox.Size                   '//Move Budget to Same position as history
                Prev_Hist_MayTextBox.Location = Hist_MayTextBox.Location

                Prev_Budg_MayTextBox.Size = Hist_MayTextBox.Size                   '//Move Budget to Same position as history
                Prev_Budg_MayTextBox.Location = Hist_MayTextBox.Location


                Proj_Budg_MayTextBox.Size = Hist_MayTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_MayTextBox.Location = Hist_MayTextBox.Location
            Case 6 'Jun
                Hist_JunTextBox.Left = AryCol(C)
                Hist_JunTextBox.Top = Aryrow(r)


                Budg_JunTextBox.Size = Hist_JunTextBox.Size                   '//Move Budget to Same position as history
                Budg_JunTextBox.Location = Hist_JunTextBox.Location

                Prev_Hist_JunTextBox.Size = Hist_JunTextBox.Size                 '//Move Budget to Same position as history
                Prev_Hist_JunTextBox.Location = Hist_JunTextBox.Location

                Prev_Budg_JunTextBox.Size = Hist_JunTextBox.Size                '//Move Budget to Same position as history
                Prev_Budg_JunTextBox.Location = Hist_JunTextBox.Location


                Proj_Budg_JunTextBox.Size = Hist_JunTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_JunTextBox.Location = Hist_JunTextBox.Location

            Case 7 'Jul
                Hist_JulTextBox.Left = AryCol(C)
                Hist_JulTextBox.Top = Aryrow(r)

                Budg_JulTextBox.Size = Hist_JulTextBox.Size                   '//Move Budget to Same position as history
                Budg_JulTextBox.Location = Hist_JulTextBox.Location

                Prev_Hist_JulTextBox.Size = Hist_JulTextBox.Size                    '//Move Budget to Same position as history
                Prev_Hist_JulTextBox.Location = Hist_JulTextBox.Location

                Prev_Budg_JulTextBox.Size = Hist_JulTextBox.Size                   '//Move Budget to Same position as history
                Prev_Budg_JulTextBox.Location = Hist_JulTextBox.Location

                Proj_Budg_JulTextBox.Size = Hist_JulTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_JulTextBox.Location = Hist_JulTextBox.Location
            Case 8 'Aug
                Hist_AugTextBox.Left = AryCol(C)
                Hist_AugTextBox.Top = Aryrow(r)

                Budg_AugTextBox.Size = Hist_AugTextBox.Size                   '//Move Budget to Same position as history
                Budg_AugTextBox.Location = Hist_AugTextBox.Location

                Prev_Hist_AugTextBox.Size = Hist_AugTextBox.Size                    '//Move Budget to Same position as history
                Prev_Hist_AugTextBox.Location = Hist_AugTextBox.Location

                Prev_Budg_AugTextBox.Size = Hist_AugTextBox.Size                   '//Move Budget to Same position as history
                Prev_Budg_AugTextBox.Location = Hist_AugTextBox.Location


                Proj_Budg_AugTextBox.Size = Hist_AugTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_AugTextBox.Location = Hist_AugTextBox.Location

            Case 9 'Sep
                Hist_SepTextBox.Left = AryCol(C)
                Hist_SepTextBox.Top = Aryrow(r)

                Budg_SepTextBox.Size = Hist_SepTextBox.Size                   '//Move Budget to Same position as history
                Budg_SepTextBox.Location = Hist_SepTextBox.Location

                Prev_Hist_SepTextBox.Size = Hist_SepTextBox.Size                    '//Move Budget to Same position as history
                Prev_Hist_SepTextBox.Location = Hist_SepTextBox.Location

                Prev_Budg_SepTextBox.Size = Hist_SepTextBox.Size                   '//Move Budget to Same position as history
                Prev_Budg_SepTextBox.Location = Hist_SepTextBox.Location


                Proj_Budg_SepTextBox.Size = Hist_SepTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_SepTextBox.Location = Hist_SepTextBox.Location
            Case 10 'Oct
                Hist_OctTextBox.Left = AryCol(C)
                Hist_OctTextBox.Top = Aryrow(r)

                Budg_OctTextBox.Size = Hist_OctTextBox.Size                   '//Move Budget to Same position as history
                Budg_OctTextBox.Location = Hist_OctTextBox.Location

                Prev_Hist_OctTextBox.Size = Hist_OctTextBox.Size                    '//Move Budget to Same position as history
                Prev_Hist_OctTextBox.Location = Hist_OctTextBox.Location

                Prev_Budg_OctTextBox.Size = Hist_OctTextBox.Size                    '//Move Budget to Same position as history
                Prev_Budg_OctTextBox.Location = Hist_OctTextBox.Location


                Proj_Budg_OctTextBox.Size = Hist_OctTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_OctTextBox.Location = Hist_OctTextBox.Location
            Case 11 'Nov
                Hist_NovTextBox.Left = AryCol(C)
                Hist_NovTextBox.Top = Aryrow(r)


                Budg_NovTextBox.Size = Hist_NovTextBox.Size                   '//Move Budget to Same position as history
                Budg_NovTextBox.Location = Hist_NovTextBox.Location

                Prev_Hist_NovTextBox.Size = Hist_NovTextBox.Size                    '//Move Budget to Same position as history
                Prev_Hist_NovTextBox.Location = Hist_NovTextBox.Location

                Prev_Budg_NovTextBox.Size = Hist_NovTextBox.Size                   '//Move Budget to Same position as history
                Prev_Budg_NovTextBox.Location = Hist_NovTextBox.Location


                Proj_Budg_NovTextBox.Size = Hist_NovTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_NovTextBox.Location = Hist_NovTextBox.Location
            Case 12 'Dec
                Hist_DecTextBox.Left = AryCol(C)
                Hist_DecTextBox.Top = Aryrow(r)

                Budg_DecTextBox.Size = Hist_DecTextBox.Size                   '//Move Budget to Same position as history
                Budg_DecTextBox.Location = Hist_DecTextBox.Location

                Prev_Hist_DecTextBox.Size = Hist_DecTextBox.Size                  '//Move Budget to Same position as history
                Prev_Hist_DecTextBox.Location = Hist_DecTextBox.Location

                Prev_Budg_DecTextBox.Size = Hist_DecTextBox.Size                  '//Move Budget to Same position as history
                Prev_Budg_DecTextBox.Location = Hist_DecTextBox.Location


                Proj_Budg_DecTextBox.Size = Hist_DecTextBox.Size              '//Move Proj-Budget to Same position as history
                Proj_Budg_DecTextBox.Location = Hist_DecTextBox.Location

        End Select

    End Sub

End Class
