''' <summary>
''' Resets the per-channel monitoring area of Main_Form for sixteen channels, numbered 0 to 15, with
''' one repeated block per channel. Each block asks DataList.IsController about its channel index.
''' It shows or hides the matching AdressGroupBox and sets the matching AdressCheckBox from that one
''' answer. It then blanks the position text box and returns all twelve status labels to WhiteSmoke.
''' The channel index travels in the running counter CH, but the controls are chosen by the digit
''' suffix in their names, so the two must stay in step in every block. The module keeps no state of
''' its own: everything it reads or writes lives on Main_Form or in DataList.
''' </summary>
Module MonitorControl
    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is on Main_Form's controls, so as
    ''' with any Windows Forms control access it has to run on the thread that owns the form. No
    ''' block exits early, so all sixteen channels are processed on every call, whatever the answers
    ''' for earlier channels were.
    ''' </summary>
    Sub DisplayAdressEnable()
        ' CH starts at 0 and is only ever raised by one between blocks, so its value inside each
        ' block equals that block's control suffix; for example the block that touches
        ' AdressGroupBox5 runs after five increments, with CH = 5.
        Dim CH As Integer = 0
        ' The group box visibility and the checkbox tick both come from this single answer, so
        ' after the call a visible group always has a ticked checkbox and a hidden group an
        ' unticked one.
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox0.Visible = True
            Main_Form.AdressCheckBox0.Checked = True
        Else
            ' A channel whose answer is not True is hidden and unticked, and this overwrites
            ' whatever tick state the checkbox held before the call.
            Main_Form.AdressGroupBox0.Visible = False
            Main_Form.AdressCheckBox0.Checked = False
        End If
        ' This clearing sits outside the If, so a hidden channel's text box and labels are reset
        ' as well and hold no leftover values if that channel is shown again later.
        Main_Form.PosTextBox0.Text = ""
        ' WhiteSmoke is the only colour this method uses for any status label, so every one of a
        ' channel's twelve labels starts from the same neutral look, and any other colour seen
        ' afterwards was set after this call.
        Main_Form.HoldLabel0.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel0.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel0.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel0.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label0.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label0.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label0.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label0.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label0.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel0.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel0.BackColor = Color.WhiteSmoke
        ' StartLabel is the last of the twelve labels reset per channel; the same twelve names are
        ' repeated for every suffix, so a label added to the form needs a matching line in all
        ' sixteen blocks to be reset like the rest.
        Main_Form.StartLabel0.BackColor = Color.WhiteSmoke

        ' Advancing CH before the test is what moves the lookup to channel 1; dropping or
        ' repeating one of these increments would shift every later block, so that for instance
        ' AdressGroupBox2 would follow the answer for channel 1 or 3 instead of 2.
        CH += 1
        ' Same pattern as channel 0, now with CH = 1 driving the suffix-1 group box and checkbox.
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox1.Visible = True
            Main_Form.AdressCheckBox1.Checked = True
        Else
            Main_Form.AdressGroupBox1.Visible = False
            Main_Form.AdressCheckBox1.Checked = False
        End If
        ' Reset for channel 1 runs whether or not the group box above was just hidden.
        Main_Form.PosTextBox1.Text = ""
        Main_Form.HoldLabel1.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel1.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel1.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel1.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label1.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label1.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label1.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label1.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label1.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel1.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel1.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel1.BackColor = Color.WhiteSmoke

        ' Second increment, CH = 2, matching the suffix-2 controls in this block.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox2.Visible = True
            Main_Form.AdressCheckBox2.Checked = True
        Else
            Main_Form.AdressGroupBox2.Visible = False
            Main_Form.AdressCheckBox2.Checked = False
        End If
        ' Channel 2's position box is emptied and its labels reset exactly as for channels 0 and
        ' 1.
        Main_Form.PosTextBox2.Text = ""
        Main_Form.HoldLabel2.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel2.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel2.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel2.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label2.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label2.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label2.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label2.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label2.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel2.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel2.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel2.BackColor = Color.WhiteSmoke

        ' CH = 3; the block is otherwise identical to the earlier ones, so any change made to one
        ' block's logic has to be copied into every other block.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox3.Visible = True
            Main_Form.AdressCheckBox3.Checked = True
        Else
            Main_Form.AdressGroupBox3.Visible = False
            Main_Form.AdressCheckBox3.Checked = False
        End If
        Main_Form.PosTextBox3.Text = ""
        Main_Form.HoldLabel3.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel3.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel3.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel3.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label3.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label3.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label3.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label3.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label3.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel3.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel3.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel3.BackColor = Color.WhiteSmoke

        ' CH = 4, used for the suffix-4 controls below.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox4.Visible = True
            Main_Form.AdressCheckBox4.Checked = True
        Else
            Main_Form.AdressGroupBox4.Visible = False
            Main_Form.AdressCheckBox4.Checked = False
        End If
        Main_Form.PosTextBox4.Text = ""
        Main_Form.HoldLabel4.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel4.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel4.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel4.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label4.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label4.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label4.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label4.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label4.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel4.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel4.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel4.BackColor = Color.WhiteSmoke

        ' CH = 5, the worked case from the start of the method: this block reads IsController(5)
        ' and drives AdressGroupBox5 and AdressCheckBox5.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox5.Visible = True
            Main_Form.AdressCheckBox5.Checked = True
        Else
            Main_Form.AdressGroupBox5.Visible = False
            Main_Form.AdressCheckBox5.Checked = False
        End If
        Main_Form.PosTextBox5.Text = ""
        Main_Form.HoldLabel5.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel5.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel5.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel5.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label5.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label5.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label5.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label5.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label5.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel5.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel5.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel5.BackColor = Color.WhiteSmoke

        ' CH = 6 for the suffix-6 controls.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox6.Visible = True
            Main_Form.AdressCheckBox6.Checked = True
        Else
            Main_Form.AdressGroupBox6.Visible = False
            Main_Form.AdressCheckBox6.Checked = False
        End If
        Main_Form.PosTextBox6.Text = ""
        Main_Form.HoldLabel6.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel6.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel6.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel6.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label6.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label6.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label6.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label6.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label6.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel6.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel6.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel6.BackColor = Color.WhiteSmoke

        ' CH = 7 for the suffix-7 controls.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox7.Visible = True
            Main_Form.AdressCheckBox7.Checked = True
        Else
            Main_Form.AdressGroupBox7.Visible = False
            Main_Form.AdressCheckBox7.Checked = False
        End If
        Main_Form.PosTextBox7.Text = ""
        Main_Form.HoldLabel7.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel7.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel7.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel7.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label7.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label7.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label7.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label7.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label7.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel7.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel7.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel7.BackColor = Color.WhiteSmoke

        ' CH = 8 for the suffix-8 controls.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox8.Visible = True
            Main_Form.AdressCheckBox8.Checked = True
        Else
            Main_Form.AdressGroupBox8.Visible = False
            Main_Form.AdressCheckBox8.Checked = False
        End If
        Main_Form.PosTextBox8.Text = ""
        Main_Form.HoldLabel8.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel8.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel8.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel8.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label8.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label8.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label8.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label8.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label8.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel8.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel8.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel8.BackColor = Color.WhiteSmoke

        ' CH = 9, the last single-digit suffix.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox9.Visible = True
            Main_Form.AdressCheckBox9.Checked = True
        Else
            Main_Form.AdressGroupBox9.Visible = False
            Main_Form.AdressCheckBox9.Checked = False
        End If
        Main_Form.PosTextBox9.Text = ""
        Main_Form.HoldLabel9.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel9.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel9.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel9.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label9.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label9.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label9.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label9.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label9.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel9.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel9.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel9.BackColor = Color.WhiteSmoke

        ' CH reaches 10 here and the control names switch to two-digit suffixes; the rule stays
        ' the same, with the suffix equal to CH.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox10.Visible = True
            Main_Form.AdressCheckBox10.Checked = True
        Else
            Main_Form.AdressGroupBox10.Visible = False
            Main_Form.AdressCheckBox10.Checked = False
        End If
        Main_Form.PosTextBox10.Text = ""
        Main_Form.HoldLabel10.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel10.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel10.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel10.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label10.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label10.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label10.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label10.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label10.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel10.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel10.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel10.BackColor = Color.WhiteSmoke

        ' CH = 11 for the suffix-11 controls.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox11.Visible = True
            Main_Form.AdressCheckBox11.Checked = True
        Else
            Main_Form.AdressGroupBox11.Visible = False
            Main_Form.AdressCheckBox11.Checked = False
        End If
        Main_Form.PosTextBox11.Text = ""
        Main_Form.HoldLabel11.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel11.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel11.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel11.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label11.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label11.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label11.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label11.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label11.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel11.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel11.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel11.BackColor = Color.WhiteSmoke

        ' CH = 12 for the suffix-12 controls.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox12.Visible = True
            Main_Form.AdressCheckBox12.Checked = True
        Else
            Main_Form.AdressGroupBox12.Visible = False
            Main_Form.AdressCheckBox12.Checked = False
        End If
        Main_Form.PosTextBox12.Text = ""
        Main_Form.HoldLabel12.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel12.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel12.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel12.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label12.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label12.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label12.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label12.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label12.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel12.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel12.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel12.BackColor = Color.WhiteSmoke

        ' CH = 13 for the suffix-13 controls.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox13.Visible = True
            Main_Form.AdressCheckBox13.Checked = True
        Else
            Main_Form.AdressGroupBox13.Visible = False
            Main_Form.AdressCheckBox13.Checked = False
        End If
        Main_Form.PosTextBox13.Text = ""
        Main_Form.HoldLabel13.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel13.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel13.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel13.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label13.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label13.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label13.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label13.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label13.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel13.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel13.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel13.BackColor = Color.WhiteSmoke

        ' CH = 14 for the suffix-14 controls.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox14.Visible = True
            Main_Form.AdressCheckBox14.Checked = True
        Else
            Main_Form.AdressGroupBox14.Visible = False
            Main_Form.AdressCheckBox14.Checked = False
        End If
        Main_Form.PosTextBox14.Text = ""
        Main_Form.HoldLabel14.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel14.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel14.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel14.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label14.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label14.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label14.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label14.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label14.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel14.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel14.BackColor = Color.WhiteSmoke
        Main_Form.StartLabel14.BackColor = Color.WhiteSmoke

        ' Fifteenth and last increment, leaving CH = 15, so IsController is called with the
        ' indices 0 through 15 only, sixteen calls in all, and no other index is ever passed.
        CH += 1
        If DataList.IsController(CH) = True Then
            Main_Form.AdressGroupBox15.Visible = True
            Main_Form.AdressCheckBox15.Checked = True
        Else
            Main_Form.AdressGroupBox15.Visible = False
            Main_Form.AdressCheckBox15.Checked = False
        End If
        ' The last channel's position box and labels are cleared like every other channel's,
        ' independent of the answer above.
        Main_Form.PosTextBox15.Text = ""
        Main_Form.HoldLabel15.BackColor = Color.WhiteSmoke
        Main_Form.InposLabel15.BackColor = Color.WhiteSmoke
        Main_Form.BusyLabel15.BackColor = Color.WhiteSmoke
        Main_Form.ReadyLabel15.BackColor = Color.WhiteSmoke
        Main_Form.Pos4Label15.BackColor = Color.WhiteSmoke
        Main_Form.Pos3Label15.BackColor = Color.WhiteSmoke
        Main_Form.Pos2Label15.BackColor = Color.WhiteSmoke
        Main_Form.Pos1Label15.BackColor = Color.WhiteSmoke
        Main_Form.Pos0Label15.BackColor = Color.WhiteSmoke
        Main_Form.OrgLabel15.BackColor = Color.WhiteSmoke
        Main_Form.StopLabel15.BackColor = Color.WhiteSmoke
        ' After this line all sixteen channels have an empty position box and twelve WhiteSmoke
        ' labels, and each group box's visibility matches its checkbox; the method then ends
        ' without a return value.
        Main_Form.StartLabel15.BackColor = Color.WhiteSmoke
    End Sub

End Module
