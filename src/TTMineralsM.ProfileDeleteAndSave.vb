' Deletes and saves nickname profiles, each a row of refining and ore skill values in the
' "tblNick" table of dts2, written back to the database through the adapter dta2. Both handlers
' build an OleDbCommandBuilder over dta2 before Update, so the adapter has the delete or insert
' commands it needs. rownum2 is the shared row cursor: after each change it is checked or reset
' before ShowSkill displays a row, and the edit buttons are enabled only when there is a row to
' show.
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    Private Sub deleteButt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButt.Click

        ' Delete only marks the row as deleted. The Update below sends the deletion to the
        ' database, and once the change is accepted the row leaves the table.
        Dts2.Tables("tblNick").Rows(rownum2).Delete()

        cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "tblNick")


        ' If rownum2 now points past the last remaining row, the form is cleared and editing is
        ' disabled. For example, deleting the only row at index 0 leaves Count 0, and 0 > -1
        ' holds. Otherwise the view jumps back to the first row.
        If rownum2 > dtt2.Rows.Count - 1 Then
            Call ClearSkill()
            modifButt.Enabled = False
            deleteButt.Enabled = False
        Else
            rownum2 = 0
            Call ShowSkill()
            modifButt.Enabled = True
            deleteButt.Enabled = True
        End If

    End Sub

    Private Sub saveButt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButt.Click


        ' A nickname is required, and an empty one stops the save before the table is touched.
        If nickBox.Text = "" Then
            MessageBox.Show("Please enter a nickname", "Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            nickBox.Focus()
            Exit Sub
        End If

        ' Each blank skill box, down to Mercoxit, is set to "0" so every column receives a value.
        If MRefLvlBox.Text = "" Then
            MRefLvlBox.Text = "0"
        End If

        If MRefEffBox.Text = "" Then
            MRefEffBox.Text = "0"
        End If

        If MVeldSkillBox.Text = "" Then
            MVeldSkillBox.Text = "0"
        End If

        If MScorSkillBox.Text = "" Then
            MScorSkillBox.Text = "0"
        End If

        If MPyroSkillBox.Text = "" Then
            MPyroSkillBox.Text = "0"
        End If

        If MPlagioSkillBox.Text = "" Then
            MPlagioSkillBox.Text = "0"
        End If

        If MKernSkillBox.Text = "" Then
            MKernSkillBox.Text = "0"
        End If

        If MOmberSkillBox.Text = "" Then
            MOmberSkillBox.Text = "0"
        End If

        If MJaspetSkillBox.Text = "" Then
            MJaspetSkillBox.Text = "0"
        End If

        If MHemoSkillBox.Text = "" Then
            MHemoSkillBox.Text = "0"
        End If

        If MHedbeSkillBox.Text = "" Then
            MHedbeSkillBox.Text = "0"
        End If

        If MGneissSkillBox.Text = "" Then
            MGneissSkillBox.Text = "0"
        End If

        If MOchreSkillBox.Text = "" Then
            MOchreSkillBox.Text = "0"
        End If

        If MSpodSkillBox.Text = "" Then
            MSpodSkillBox.Text = "0"
        End If

        If MCrokSkillBox.Text = "" Then
            MCrokSkillBox.Text = "0"
        End If

        If MBistotSkillBox.Text = "" Then
            MBistotSkillBox.Text = "0"
        End If

        If MArkoSkillBox.Text = "" Then
            MArkoSkillBox.Text = "0"
        End If

        If MMercoSkillBox.Text = "" Then
            MMercoSkillBox.Text = "0"
        End If

        ' NewRow takes its columns from tblNick, but the row is not part of the table until
        ' Rows.Add.
        dtr2 = dts2.Tables("tblNick").NewRow

        dtr2.Item("nick") = nickBox.Text
        dtr2.Item("skRefLvl") = MRefLvlBox.Text
        dtr2.Item("skRefEff") = MRefEffBox.Text
        dtr2.Item("skVeldspar") = MVeldSkillBox.Text
        dtr2.Item("skScordite") = MScorSkillBox.Text
        dtr2.Item("skPyroxeres") = MPyroSkillBox.Text
        dtr2.Item("skPlagioclase") = MPlagioSkillBox.Text
        dtr2.Item("skKernite") = MKernSkillBox.Text
        dtr2.Item("skOmber") = MOmberSkillBox.Text
        dtr2.Item("skJaspet") = MJaspetSkillBox.Text
        dtr2.Item("skHemorphite") = MHemoSkillBox.Text
        dtr2.Item("skHedbergite") = MHedbeSkillBox.Text
        dtr2.Item("skGneiss") = MGneissSkillBox.Text
        dtr2.Item("skDarkOchre") = MOchreSkillBox.Text
        dtr2.Item("skSpodumain") = MSpodSkillBox.Text
        dtr2.Item("skCrokite") = MCrokSkillBox.Text
        dtr2.Item("skBistot") = MBistotSkillBox.Text
        dtr2.Item("skArkonor") = MArkoSkillBox.Text
        dtr2.Item("skMercoxit") = MMercoSkillBox.Text
        ' Standing comes from the control's Value, while the other fields are box texts.
        dtr2.Item("skStanding") = MStationStandingBox.Value


        dts2.Tables("tblNick").Rows.Add(dtr2)


        cmdb2 = New OleDb.OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "tblNick")

        ' Clearing and refilling reloads tblNick from the database, so the table reflects what is
        ' now stored.
        dts2.Clear()
        dta2.Fill(dts2, "tblNick")


        dtt2 = dts2.Tables("tblNick")

        ' After a save the view returns to the first row, not to the new one.
        rownum2 = 0

        Call ShowSkill()

        ' With a row now shown, navigation and editing are enabled again and saving is turned off.
        prevButt.Enabled = True
        nextButt.Enabled = True
        modifButt.Enabled = True
        deleteButt.Enabled = True
        OK_Button.Enabled = True
        saveButt.Enabled = False
        OK_Button.Text = "Add"

    End Sub
End Class
