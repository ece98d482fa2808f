''' <summary>
''' Copies a chosen set of fields from a stored record into the main entry form, Form1. The values
''' come from G_-prefixed variables declared outside this class, and each checkbox stands for one
''' field or for a file-and-label pair. CheckBox23 acts as a select-all switch that drives the other
''' boxes. Button1 reads the boxes only when it is pressed, so the boxes can be set in any order
''' beforehand. Any field whose box is clear keeps whatever Form1 already shows.
''' </summary>
Public Class FrmDuplicateRecord

    ''' <summary>
    ''' Empty handler: CheckBox5 has no immediate effect, and its state matters only when
    ''' Button1_Click reads it.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged

    End Sub

    ''' <summary>
    ''' Empty handler: CheckBox18 is read only by Button1_Click when choosing whether to copy the
    ''' wind direction.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged

    End Sub

    ''' <summary>
    ''' Empty handler: CheckBox21 is read only by Button1_Click for the second user-defined field.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged

    End Sub

    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        ' Ticking CheckBox23 ticks every box it touches. Clearing it clears some boxes but not
        ' others, so the pairs with an Else branch both set and clear, while the pairs without one
        ' only set.
        If CheckBox23.Checked = True Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        ' No Else here, so clearing CheckBox23 leaves CheckBox2 and CheckBox3 as they were. For
        ' example, with all boxes ticked, clearing CheckBox23 still leaves the title and date
        ' selected for copying.
        If CheckBox23.Checked = True Then
            CheckBox2.Checked = True
        End If
        If CheckBox23.Checked = True Then
            CheckBox3.Checked = True
        End If
        If CheckBox23.Checked = True Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox11.Checked = True
        Else
            CheckBox11.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If
        ' CheckBox14 to CheckBox17 follow the same set-only pattern, so the weather, sea
        ' conditions, others present and equipment choices stay ticked after CheckBox23 is
        ' cleared.
        If CheckBox23.Checked = True Then
            CheckBox14.Checked = True
        End If
        If CheckBox23.Checked = True Then
            CheckBox15.Checked = True
        End If
        If CheckBox23.Checked = True Then
            CheckBox16.Checked = True
        End If
        If CheckBox23.Checked = True Then
            CheckBox17.Checked = True
        End If
        ' Ticking CheckBox18 and CheckBox21 here also raises their empty CheckedChanged handlers,
        ' which do nothing.
        If CheckBox23.Checked = True Then
            CheckBox18.Checked = True
        Else
            CheckBox18.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox19.Checked = True
        Else
            CheckBox19.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox20.Checked = True
        Else
            CheckBox20.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox21.Checked = True
        Else
            CheckBox21.Checked = False
        End If
        If CheckBox23.Checked = True Then
            CheckBox22.Checked = True
        Else
            CheckBox22.Checked = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each block is independent, so any mix of boxes copies just those fields and skips the
        ' others.
        If CheckBox1.Checked = True Then
            ' Assigning to Rtf rather than Text keeps the formatting. G_maintext must hold valid
            ' RTF, because the RichTextBox Rtf setter throws an exception for text it cannot
            ' parse.
            Form1.RichTextBox1.Rtf = G_maintext
        End If
        If CheckBox2.Checked = True Then
            Form1.TitleTextBox.Text = G_Title
        End If
        If CheckBox3.Checked = True Then
            Form1.DateTextBox.Text = G_Date
        End If
        If CheckBox4.Checked = True Then
            ' Each image box copies the file value and its caption label together, so a picture
            ' and its label cannot be copied separately.
            Form1.Image1TextBox.Text = G_image1
            Form1.Image1LabelTextBox.Text = G_Image1TextLabel
        End If
        If CheckBox5.Checked = True Then
            Form1.Image2TextBox.Text = G_image2
            Form1.Image2LabelTextBox.Text = G_Image2TextLabel
        End If
        If CheckBox6.Checked = True Then
            Form1.Image3TextBox.Text = G_image3
            Form1.Image3LabelTextBox.Text = G_Image3TextLabel
        End If
        If CheckBox7.Checked = True Then
            Form1.Image4TextBox.Text = G_image4
            Form1.Image4LabelTextBox.Text = G_Image4TextLabel
        End If
        If CheckBox11.Checked = True Then
            Form1.StartTimeTextBox.Text = G_start
        End If
        If CheckBox12.Checked = True Then
            Form1.FinishTimeTextBox.Text = G_finish
        End If
        If CheckBox13.Checked = True Then
            Form1.DistanceTextBox.Text = G_distance
        End If
        If CheckBox14.Checked = True Then
            Form1.WeatherTextBox.Text = G_weather
        End If
        If CheckBox15.Checked = True Then
            Form1.SeaConditionsTextBox.Text = G_SeaConditions
        End If
        If CheckBox16.Checked = True Then
            Form1.OthersPresentTextBox.Text = G_Others
        End If
        If CheckBox17.Checked = True Then
            Form1.EquipmentUsedTextBox.Text = G_Equipment
        End If
        If CheckBox18.Checked = True Then
            ' Both wind values are set through the combo boxes' Text property, which replaces the
            ' displayed text instead of choosing an item by index.
            Form1.WindDirectionComboBox.Text = G_windDirection
        End If
        If CheckBox19.Checked = True Then
            Form1.WindForceComboBox.Text = G_WindForce
        End If
        If CheckBox20.Checked = True Then
            Form1.UserDefined1TextBox.Text = G_user1
        End If
        If CheckBox21.Checked = True Then
            Form1.UserDefined2TextBox.Text = G_user2
        End If
        If CheckBox22.Checked = True Then
            Form1.UserDefined3TextBox.Text = G_user3
        End If
        ' Video fields are copied last. Like the images, each box carries both the video value and
        ' its label.
        If CheckBox9.Checked = True Then
            Form1.VideoTextBox.Text = G_Vid1
            Form1.VideoLabel1TextBox.Text = G_Vid1TextLabel
        End If
        If CheckBox10.Checked = True Then
            Form1.Video2TextBox.Text = G_Vid2
            Form1.VideoLabel2TextBox.Text = G_Vid2TextLabel
        End If
    End Sub
End Class
