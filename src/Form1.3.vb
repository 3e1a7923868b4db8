Imports System.IO
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds everything in one pass. For each of the ten slots it stores the tick box as 1 or 0
    ''' in My.Settings, writes that slot's line into its slotN label and picks the preview picture.
    ''' Only after all ten slots are done does it assemble TextBox3 from those labels. The build
    ''' step reads slot1.Text through slot10.Text, so the slot steps must stay above it, or the
    ''' config would carry lines from the previous pass. The last lines stop Timer1, so one start of
    ''' Timer1 gives one pass.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'checks for tallies and sets the value 1 for checked and 0 for unchecked in the config file
        If CheckBox1.Checked = True Then
            ' The flag goes into My.Settings first, and the text and picture steps below read it
            ' back from there, so both match the tick box as it is on this pass. Checked is a
            ' Boolean, so exactly one of the two branches runs, and here the flag is only ever 1
            ' or 0.
            My.Settings.slot1 = 1
        ElseIf CheckBox1.Checked = False Then
            ' An unticked CheckBox1 lands here and stores 0. Later in this pass that 0 is
            ' concatenated into the slot1 line. With item text X, the line becomes Q.Text, X,
            ' Q.Text, a space, Q.Text, 0, Q.Text. Every picture test for slot 1 then takes the
            ' ElseIf arm of its pair, so PictureBox2 shows the plain image rather than the _on
            ' one.
            My.Settings.slot1 = 0
        End If

        'sets the code for the selected index option for tally 1
        If ComboBox1.SelectedIndex = 0 Then
            ' Index 0 means no icon, so the line is emptied. The build step still writes four tabs
            ' and a line break for this slot, so an empty slot leaves a blank indented line in the
            ' config instead of dropping out.
            slot1.Text = ""
        Else
            ' Writes the item text and the flag, each wrapped in Q.Text and separated by one
            ' space. With item text X and a ticked box, the line is Q.Text, X, Q.Text, a space,
            ' Q.Text, 1, Q.Text. This branch also runs when nothing is selected (SelectedIndex
            ' -1). In that case SelectedItem is Nothing, which & turns into an empty string, so
            ' the name part is empty. The line takes the item text rather than the index, so
            ' renaming an item changes the output while the picture below still follows the index.
            slot1.Text = Q.Text & ComboBox1.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot1 & Q.Text
        End If

        'sets the corresponding picture to represent the selected option in the Index for tally 1
        If ComboBox1.SelectedIndex = 0 And My.Settings.slot1 = 1 Then
            ' Both arms for index 0 clear the picture, so an empty slot shows no preview whatever
            ' the tick box says. The index tests that follow are separate If blocks, not one
            ' chain, so each test runs and only the block whose index matches changes the picture.
            ' For SelectedIndex -1 or above 23, nothing matches, and PictureBox2 keeps whatever
            ' image it had before.
            PictureBox2.BackgroundImage = Nothing
        ElseIf ComboBox1.SelectedIndex = 0 And My.Settings.slot1 = 0 Then
            ' With the flag at 0 the result is the same as with 1: PictureBox2 loses its
            ' background image and shows only its background colour. Neither arm touches
            ' slot1.Text, because the empty line for index 0 was already set by the text step
            ' above. Each test uses And, which evaluates both comparisons, and both are plain
            ' reads of a control and a setting.
            PictureBox2.BackgroundImage = Nothing
        End If
        ' Worked case: ComboBox1 at index 1 with CheckBox1 ticked. The flag is stored as 1 and the
        ' line gets the item text and 1. Both index 0 arms fail, and this test matches, so
        ' PictureBox2 gets the cube_dispenser_on image. The blocks for 2 to 23 still run their
        ' tests, but none of them matches, so this image is what the pass leaves behind.
        If ComboBox1.SelectedIndex = 1 And My.Settings.slot1 = 1 Then
            ' Each index from 1 to 23 has a pair: the _on image when the flag is 1 and the plain
            ' image when it is 0. These numbers must follow the item order in ComboBox1. Inserting
            ' or moving an item shifts every preview after it, while the written name still
            ' follows the item text.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox1.SelectedIndex = 1 And My.Settings.slot1 = 0 Then
            ' If CheckBox1 is unticked while index 1 stays selected, the next pass switches
            ' PictureBox2 to this plain image. The flag read here is the 0 just stored from the
            ' tick box, not a value left over from an earlier pass.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        ' ComboBox1 at index 2 selects the cube_button pair. The If tests the _on case first, and
        ' the ElseIf is evaluated only when that test fails, so at most one of the two assignments
        ' runs for a given pass.
        If ComboBox1.SelectedIndex = 2 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox1.SelectedIndex = 2 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox1.SelectedIndex = 3 And My.Settings.slot1 = 1 Then
            ' Index 3 is the first entry whose resource names begin with _119px rather than
            ' _120px. The same prefix appears again at indices 9, 21 and 23. My.Resources exposes
            ' each image as a typed property, so a misspelt name stops the project from compiling
            ' rather than failing at run time.
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox1.SelectedIndex = 3 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox1.SelectedIndex = 4 And My.Settings.slot1 = 1 Then
            ' Index 4 gives the dirty_water pair. Trace with CheckBox1 unticked: the flag is 0, so
            ' this If fails on its second comparison and the ElseIf below assigns the plain
            ' dirty_water image.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox1.SelectedIndex = 4 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox1.SelectedIndex = 5 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox1.SelectedIndex = 5 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox1.SelectedIndex = 6 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox1.SelectedIndex = 6 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox1.SelectedIndex = 7 And My.Settings.slot1 = 1 Then
            ' Index 7 maps to the laser_redirection pair. Because the index blocks are
            ' independent, every block evaluates its If on every pass, and a non-matching block
            ' evaluates its ElseIf as well. That gives up to 48 comparisons pairs per slot and up
            ' to 480 across all ten slots, whatever is selected.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox1.SelectedIndex = 7 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox1.SelectedIndex = 8 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox1.SelectedIndex = 8 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox1.SelectedIndex = 9 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox1.SelectedIndex = 9 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox1.SelectedIndex = 10 And My.Settings.slot1 = 1 Then
            ' Index 10 selects laser_hazard. This pair is separate from laser_sensor at index 8
            ' and laser_field at index 23. All three names share the word laser, so an edit at one
            ' of these indices needs to be checked against the full resource name.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox1.SelectedIndex = 10 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox1.SelectedIndex = 11 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox1.SelectedIndex = 11 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox1.SelectedIndex = 12 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox1.SelectedIndex = 12 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox1.SelectedIndex = 13 And My.Settings.slot1 = 1 Then
            ' Index 13 gives the faith_plate pair for PictureBox2. The ElseIf runs only when the
            ' If above fails, so when the flag is 1 the plain-image assignment is never reached
            ' for this index.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox1.SelectedIndex = 13 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox1.SelectedIndex = 14 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox1.SelectedIndex = 14 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox1.SelectedIndex = 15 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox1.SelectedIndex = 15 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox1.SelectedIndex = 16 And My.Settings.slot1 = 1 Then
            ' Index 16 uses the resource whose name ends in _on__1_. If that resource is renamed,
            ' this reference and its copies in the other nine slots have to change with it.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox1.SelectedIndex = 16 And My.Settings.slot1 = 0 Then
            ' For index 16 the off image is the plain blades_hazard resource. It has no __1_
            ' ending, unlike its _on partner, so this pair is the only one of the 23 whose two
            ' names are not simply X_on and X.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox1.SelectedIndex = 17 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox1.SelectedIndex = 17 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox1.SelectedIndex = 18 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox1.SelectedIndex = 18 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox1.SelectedIndex = 19 And My.Settings.slot1 = 1 Then
            ' Indices 19 and 20 give the repulsion_gel and propulsion_gel pairs. With ComboBox1 at
            ' 19 and CheckBox1 unticked, the flag is 0, so this block goes to its ElseIf and
            ' PictureBox2 shows the plain repulsion_gel image.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox1.SelectedIndex = 19 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox1.SelectedIndex = 20 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox1.SelectedIndex = 20 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox1.SelectedIndex = 21 And My.Settings.slot1 = 1 Then
            ' Index 21 uses the _119px pass_cube pair. A selection at this index writes the item
            ' text into slot1 and sets this image in PictureBox2 during the same pass, so the
            ' label and the preview are refreshed together.
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox1.SelectedIndex = 21 And My.Settings.slot1 = 0 Then
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox1.SelectedIndex = 22 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox1.SelectedIndex = 22 And My.Settings.slot1 = 0 Then
            ' Index 22 uses the player_button pair, which is separate from the cube_button pair at
            ' index 2. Both names end in button, so an edit to either must use the full resource
            ' name.
            PictureBox2.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox1.SelectedIndex = 23 And My.Settings.slot1 = 1 Then
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox1.SelectedIndex = 23 And My.Settings.slot1 = 0 Then
            ' Index 23 is the last case handled. An item added after it in the combo box would
            ' still be written to the config by the text step, but it would leave the preview
            ' unchanged.
            PictureBox2.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 2
        If CheckBox2.Checked = True Then
            ' Slot 2 repeats the slot 1 pattern with CheckBox2, ComboBox2, My.Settings.slot2, the
            ' slot2 label and PictureBox3. Each slot's picture box number is one above its combo
            ' box number.
            My.Settings.slot2 = 1
        ElseIf CheckBox2.Checked = False Then
            ' An unticked CheckBox2 stores 0 here. Slot 2 reads only its own flag, so the state of
            ' CheckBox1 has no effect on the slot2 line or on PictureBox3.
            My.Settings.slot2 = 0
        End If

        ' ComboBox2.SelectedIndex is read again for each test in this slot. Nothing in this method
        ' changes the selection between these reads, and Tick runs on the form's UI thread, so the
        ' text step and the picture step see the same index during one pass.
        If ComboBox2.SelectedIndex = 0 Then
            ' The label is set to an empty string rather than being left alone. That is what stops
            ' a line from an earlier selection from being carried into TextBox3 once ComboBox2
            ' goes back to index 0.
            slot2.Text = ""
        Else
            ' Built exactly like the slot 1 line, so all ten icon lines share one shape. A change
            ' to the format here has to be copied to the other nine slots.
            slot2.Text = Q.Text & ComboBox2.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot2 & Q.Text
        End If


        ' An empty choice in slot 2 clears PictureBox3 whether or not CheckBox2 is ticked.
        If ComboBox2.SelectedIndex = 0 And My.Settings.slot2 = 1 Then
            ' Index 0 with CheckBox2 ticked clears PictureBox3. Ticking the box cannot bring back
            ' an image while slot 2 has no item chosen.
            PictureBox3.BackgroundImage = Nothing
        ElseIf ComboBox2.SelectedIndex = 0 And My.Settings.slot2 = 0 Then
            ' Index 0 with the flag at 0 also clears PictureBox3. Since the flag is only ever 1 or
            ' 0, one of these two arms runs for every index 0 pass, and the slot 2 preview ends up
            ' blank.
            PictureBox3.BackgroundImage = Nothing
        End If
        If ComboBox2.SelectedIndex = 1 And My.Settings.slot2 = 1 Then
            ' The 23 image pairs for slot 2 repeat the slot 1 table entry for entry. An image
            ' change made in one slot has to be copied to all ten, or the same item will preview
            ' differently in different slots.
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox2.SelectedIndex = 1 And My.Settings.slot2 = 0 Then
            ' Worked case for slot 2: ComboBox2 at 1, CheckBox2 unticked. The flag is stored as 0,
            ' and slot2 becomes Q.Text, item text, Q.Text, a space, Q.Text, 0, Q.Text. The _on
            ' test above fails, so this assignment sets the plain cube_dispenser image.
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox2.SelectedIndex = 2 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox2.SelectedIndex = 2 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox2.SelectedIndex = 3 And My.Settings.slot2 = 1 Then
            ' Index 3 in slot 2 uses the _119px cube_hazard_on resource, the same one slot 1 uses
            ' for index 3.
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox2.SelectedIndex = 3 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox2.SelectedIndex = 4 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox2.SelectedIndex = 4 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox2.SelectedIndex = 5 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox2.SelectedIndex = 5 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox2.SelectedIndex = 6 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox2.SelectedIndex = 6 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox2.SelectedIndex = 7 And My.Settings.slot2 = 1 Then
            ' Index 7 gives PictureBox3 the laser_redirection_on image when CheckBox2 is ticked.
            ' The text step above has already written the item text with flag 1 in this same pass.
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox2.SelectedIndex = 7 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox2.SelectedIndex = 8 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox2.SelectedIndex = 8 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox2.SelectedIndex = 9 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox2.SelectedIndex = 9 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox2.SelectedIndex = 10 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox2.SelectedIndex = 10 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox2.SelectedIndex = 11 And My.Settings.slot2 = 1 Then
            ' Indices 11 and 12 give the fling_enter and fling_exit pairs. They sit next to each
            ' other in the item order, so swapping those two items in ComboBox2 would swap their
            ' previews while the written names follow the item text.
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox2.SelectedIndex = 11 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox2.SelectedIndex = 12 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox2.SelectedIndex = 12 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox2.SelectedIndex = 13 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox2.SelectedIndex = 13 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox2.SelectedIndex = 14 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox2.SelectedIndex = 14 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox2.SelectedIndex = 15 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox2.SelectedIndex = 15 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox2.SelectedIndex = 16 And My.Settings.slot2 = 1 Then
            ' Index 16 in slot 2 uses the same _on__1_ resource as slot 1.
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox2.SelectedIndex = 16 And My.Settings.slot2 = 0 Then
            ' The off image for index 16 in slot 2 is the plain blades_hazard resource, matching
            ' the off image slot 1 uses.
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox2.SelectedIndex = 17 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox2.SelectedIndex = 17 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox2.SelectedIndex = 18 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox2.SelectedIndex = 18 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox2.SelectedIndex = 19 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox2.SelectedIndex = 19 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox2.SelectedIndex = 20 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox2.SelectedIndex = 20 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox2.SelectedIndex = 21 And My.Settings.slot2 = 1 Then
            ' Index 21 gives PictureBox3 the _119px pass_cube_on image when the slot 2 flag is 1.
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox2.SelectedIndex = 21 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox2.SelectedIndex = 22 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox2.SelectedIndex = 22 And My.Settings.slot2 = 0 Then
            PictureBox3.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox2.SelectedIndex = 23 And My.Settings.slot2 = 1 Then
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox2.SelectedIndex = 23 And My.Settings.slot2 = 0 Then
            ' Index 23 with the flag at 0 is the last assignment slot 2 can make. After this block
            ' the method moves on to slot 3 and does not touch PictureBox3 again during the pass.
            PictureBox3.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 3
        If CheckBox3.Checked = True Then
            ' The flag for slot 3 is stored before the slot 3 line and PictureBox4 are set, since
            ' both read My.Settings.slot3 rather than CheckBox3.
            My.Settings.slot3 = 1
        ElseIf CheckBox3.Checked = False Then
            ' An unticked CheckBox3 gives flag 0 for slot 3. The value written here is the one the
            ' slot3 line shows, so the line and PictureBox4 change together when the box is
            ' toggled and Timer1 runs again.
            My.Settings.slot3 = 0
        End If

        ' Index 0 is the only selection that produces an empty slot3. Any other index, including
        ' -1, goes to the Else and writes a four-part line.
        If ComboBox3.SelectedIndex = 0 Then
            ' Clearing slot3 keeps the third line of the icon block blank in TextBox3. The line
            ' itself is still written, so the lines for slots 4 to 10 keep their positions inside
            ' the braces.
            slot3.Text = ""
        Else
            ' An unselected ComboBox3 (index -1) also reaches this line and gives an empty name
            ' with the current flag.
            slot3.Text = Q.Text & ComboBox3.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot3 & Q.Text
        End If

        ' The preview for the third slot lives in PictureBox4, one number above its combo box.
        If ComboBox3.SelectedIndex = 0 And My.Settings.slot3 = 1 Then
            ' ComboBox3 at 0 with flag 1 empties PictureBox4.
            PictureBox4.BackgroundImage = Nothing
        ElseIf ComboBox3.SelectedIndex = 0 And My.Settings.slot3 = 0 Then
            ' ComboBox3 at 0 with flag 0 empties PictureBox4 as well, so the tick box has no
            ' visible effect on an empty slot 3.
            PictureBox4.BackgroundImage = Nothing
        End If
        If ComboBox3.SelectedIndex = 1 And My.Settings.slot3 = 1 Then
            ' From here to index 23 the pairs must match the ComboBox3 item order, just as they
            ' must for every other slot.
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox3.SelectedIndex = 1 And My.Settings.slot3 = 0 Then
            ' With index 1 and flag 0, PictureBox4 shows the plain cube_dispenser image.
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox3.SelectedIndex = 2 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox3.SelectedIndex = 2 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox3.SelectedIndex = 3 And My.Settings.slot3 = 1 Then
            ' Index 3 in slot 3 takes the _119px cube_hazard pair; with CheckBox3 ticked this is
            ' the _on image.
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox3.SelectedIndex = 3 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox3.SelectedIndex = 4 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox3.SelectedIndex = 4 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox3.SelectedIndex = 5 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox3.SelectedIndex = 5 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox3.SelectedIndex = 6 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox3.SelectedIndex = 6 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox3.SelectedIndex = 7 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox3.SelectedIndex = 7 And My.Settings.slot3 = 0 Then
            ' Worked case: ComboBox3 at index 7 with CheckBox3 unticked. Blocks 0 to 6 all fail on
            ' the index, and the index 7 If fails on the flag. This ElseIf matches, giving
            ' PictureBox4 the plain laser_redirection image.
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox3.SelectedIndex = 8 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox3.SelectedIndex = 8 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox3.SelectedIndex = 9 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox3.SelectedIndex = 9 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox3.SelectedIndex = 10 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox3.SelectedIndex = 10 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox3.SelectedIndex = 11 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox3.SelectedIndex = 11 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox3.SelectedIndex = 12 And My.Settings.slot3 = 1 Then
            ' Index 12 gives fling_exit_on, while its neighbour at index 11 is fling_enter_on. An
            ' index that is off by one changes which of these two images appears.
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox3.SelectedIndex = 12 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox3.SelectedIndex = 13 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox3.SelectedIndex = 13 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox3.SelectedIndex = 14 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox3.SelectedIndex = 14 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox3.SelectedIndex = 15 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox3.SelectedIndex = 15 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox3.SelectedIndex = 16 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox3.SelectedIndex = 16 And My.Settings.slot3 = 0 Then
            ' The off image for index 16 in slot 3 is plain blades_hazard, with no __1_ ending.
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox3.SelectedIndex = 17 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox3.SelectedIndex = 17 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox3.SelectedIndex = 18 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox3.SelectedIndex = 18 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox3.SelectedIndex = 19 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox3.SelectedIndex = 19 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox3.SelectedIndex = 20 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox3.SelectedIndex = 20 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox3.SelectedIndex = 21 And My.Settings.slot3 = 1 Then
            ' Index 21 in slot 3 gives the _119px pass_cube_on image to PictureBox4.
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox3.SelectedIndex = 21 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox3.SelectedIndex = 22 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox3.SelectedIndex = 22 And My.Settings.slot3 = 0 Then
            PictureBox4.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox3.SelectedIndex = 23 And My.Settings.slot3 = 1 Then
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox3.SelectedIndex = 23 And My.Settings.slot3 = 0 Then
            ' Index 23 with flag 0 gives the plain laser_field image. This is the last preview
            ' assignment for slot 3 on this pass.
            PictureBox4.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 4
        If CheckBox4.Checked = True Then
            ' Slot 4 keeps its flag in My.Settings.slot4, and only the lines below in this pass
            ' read it back.
            My.Settings.slot4 = 1
        ElseIf CheckBox4.Checked = False Then
            ' An unticked CheckBox4 stores flag 0. This method only ever stores the literal values
            ' 1 and 0 in My.Settings.slot4, and the picture tests below compare against exactly
            ' those two.
            My.Settings.slot4 = 0
        End If

        ' Only ComboBox4.SelectedIndex decides whether the slot 4 line is empty. The flag affects
        ' what the line contains, not whether it is written.
        If ComboBox4.SelectedIndex = 0 Then
            ' An empty slot4 means the fourth line inside the icon braces holds only its four tabs
            ' before the line break.
            slot4.Text = ""
        Else
            ' The slot 4 line uses the item text from ComboBox4 and the flag just stored. For an
            ' unticked box the flag part is 0, wrapped in Q.Text.
            slot4.Text = Q.Text & ComboBox4.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot4 & Q.Text
        End If

        ' ComboBox4 at index 0 clears PictureBox5, and the slot 4 line above is empty.
        If ComboBox4.SelectedIndex = 0 And My.Settings.slot4 = 1 Then
            ' ComboBox4 at index 0 and flag 1 clears PictureBox5.
            PictureBox5.BackgroundImage = Nothing
        ElseIf ComboBox4.SelectedIndex = 0 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = Nothing
        End If
        If ComboBox4.SelectedIndex = 1 And My.Settings.slot4 = 1 Then
            ' PictureBox5 shows the on or off image according to My.Settings.slot4, so ticking
            ' CheckBox4 switches the preview on the next pass.
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox4.SelectedIndex = 1 And My.Settings.slot4 = 0 Then
            ' Index 1 with the flag at 0 shows the plain cube_dispenser image in PictureBox5.
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox4.SelectedIndex = 2 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox4.SelectedIndex = 2 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox4.SelectedIndex = 3 And My.Settings.slot4 = 1 Then
            ' Index 3 for slot 4 uses the _119px cube_hazard_on resource.
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox4.SelectedIndex = 3 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox4.SelectedIndex = 4 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox4.SelectedIndex = 4 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox4.SelectedIndex = 5 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox4.SelectedIndex = 5 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox4.SelectedIndex = 6 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox4.SelectedIndex = 6 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox4.SelectedIndex = 7 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox4.SelectedIndex = 7 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox4.SelectedIndex = 8 And My.Settings.slot4 = 1 Then
            ' Index 8 gives PictureBox5 the laser_sensor_on image when CheckBox4 is ticked. For an
            ' unticked box the plain laser_sensor image in the ElseIf is used instead.
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox4.SelectedIndex = 8 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox4.SelectedIndex = 9 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox4.SelectedIndex = 9 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox4.SelectedIndex = 10 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox4.SelectedIndex = 10 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox4.SelectedIndex = 11 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox4.SelectedIndex = 11 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox4.SelectedIndex = 12 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox4.SelectedIndex = 12 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox4.SelectedIndex = 13 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox4.SelectedIndex = 13 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox4.SelectedIndex = 14 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox4.SelectedIndex = 14 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox4.SelectedIndex = 15 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox4.SelectedIndex = 15 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox4.SelectedIndex = 16 And My.Settings.slot4 = 1 Then
            ' Index 16 with flag 1 uses the resource ending _on__1_, the same name every slot uses
            ' for this index.
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox4.SelectedIndex = 16 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox4.SelectedIndex = 17 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox4.SelectedIndex = 17 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox4.SelectedIndex = 18 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox4.SelectedIndex = 18 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox4.SelectedIndex = 19 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox4.SelectedIndex = 19 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox4.SelectedIndex = 20 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox4.SelectedIndex = 20 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox4.SelectedIndex = 21 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox4.SelectedIndex = 21 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox4.SelectedIndex = 22 And My.Settings.slot4 = 1 Then
            ' Index 22 gives the player_button_on image in PictureBox5.
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox4.SelectedIndex = 22 And My.Settings.slot4 = 0 Then
            PictureBox5.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox4.SelectedIndex = 23 And My.Settings.slot4 = 1 Then
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox4.SelectedIndex = 23 And My.Settings.slot4 = 0 Then
            ' Index 23 with flag 0 gives the plain laser_field image. After this block slot 4 is
            ' complete and slot 5 begins.
            PictureBox5.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 5
        If CheckBox5.Checked = True Then
            ' Slot 5 follows the same rule: a Boolean tick box maps to exactly 1 or 0 in
            ' My.Settings.slot5.
            My.Settings.slot5 = 1
        ElseIf CheckBox5.Checked = False Then
            ' An unticked CheckBox5 stores 0 for slot 5, which the text and picture steps below
            ' read back.
            My.Settings.slot5 = 0
        End If

        ' When ComboBox5 is at index 0, the slot5 label is emptied and the Else is skipped, so no
        ' Q.Text marks appear on that line either.
        If ComboBox5.SelectedIndex = 0 Then
            ' An empty slot5 leaves the fifth line of the icon block in TextBox3 with four tabs
            ' and nothing more.
            slot5.Text = ""
        Else
            ' Same four-part shape as the other slot lines. The build step places it fifth inside
            ' the icon block, after four tabs.
            slot5.Text = Q.Text & ComboBox5.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot5 & Q.Text
        End If

        ' PictureBox6 belongs to ComboBox5. The index 0 arms clear it for either flag value.
        If ComboBox5.SelectedIndex = 0 And My.Settings.slot5 = 1 Then
            ' ComboBox5 at 0 with flag 1 empties PictureBox6.
            PictureBox6.BackgroundImage = Nothing
        ElseIf ComboBox5.SelectedIndex = 0 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = Nothing
        End If
        If ComboBox5.SelectedIndex = 1 And My.Settings.slot5 = 1 Then
            ' Index 1 onward selects an image for PictureBox6. An index the table does not list
            ' leaves the old image in place.
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox5.SelectedIndex = 1 And My.Settings.slot5 = 0 Then
            ' Index 1 with flag 0 in slot 5 gives the plain cube_dispenser image.
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox5.SelectedIndex = 2 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox5.SelectedIndex = 2 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox5.SelectedIndex = 3 And My.Settings.slot5 = 1 Then
            ' Index 3 for slot 5 uses the _119px cube_hazard_on image.
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox5.SelectedIndex = 3 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox5.SelectedIndex = 4 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox5.SelectedIndex = 4 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox5.SelectedIndex = 5 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox5.SelectedIndex = 5 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox5.SelectedIndex = 6 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox5.SelectedIndex = 6 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox5.SelectedIndex = 7 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox5.SelectedIndex = 7 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox5.SelectedIndex = 8 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox5.SelectedIndex = 8 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox5.SelectedIndex = 9 And My.Settings.slot5 = 1 Then
            ' Worked case: ComboBox5 at 9 with CheckBox5 ticked. The flag is 1, slot5 carries the
            ' item text with 1, and this If matches, setting the _119px turret_hazard_on image.
            ' The ElseIf below is not evaluated.
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox5.SelectedIndex = 9 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox5.SelectedIndex = 10 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox5.SelectedIndex = 10 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox5.SelectedIndex = 11 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox5.SelectedIndex = 11 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox5.SelectedIndex = 12 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox5.SelectedIndex = 12 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox5.SelectedIndex = 13 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox5.SelectedIndex = 13 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox5.SelectedIndex = 14 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox5.SelectedIndex = 14 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox5.SelectedIndex = 15 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox5.SelectedIndex = 15 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox5.SelectedIndex = 16 And My.Settings.slot5 = 1 Then
            ' Index 16 with flag 1 uses the blades_hazard resource ending _on__1_.
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox5.SelectedIndex = 16 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox5.SelectedIndex = 17 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox5.SelectedIndex = 17 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox5.SelectedIndex = 18 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox5.SelectedIndex = 18 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox5.SelectedIndex = 19 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox5.SelectedIndex = 19 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox5.SelectedIndex = 20 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox5.SelectedIndex = 20 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox5.SelectedIndex = 21 And My.Settings.slot5 = 1 Then
            ' Index 21 with flag 1 gives the _119px pass_cube_on image.
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox5.SelectedIndex = 21 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox5.SelectedIndex = 22 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox5.SelectedIndex = 22 And My.Settings.slot5 = 0 Then
            PictureBox6.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox5.SelectedIndex = 23 And My.Settings.slot5 = 1 Then
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox5.SelectedIndex = 23 And My.Settings.slot5 = 0 Then
            ' Index 23 with flag 0 gives plain laser_field, the last preview change slot 5 can
            ' make in this pass.
            PictureBox6.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 6
        If CheckBox6.Checked = True Then
            ' Slot 6 stores its flag in My.Settings.slot6 before the text and picture steps read
            ' it.
            My.Settings.slot6 = 1
        ElseIf CheckBox6.Checked = False Then
            ' An unticked CheckBox6 stores 0 for slot 6.
            My.Settings.slot6 = 0
        End If

        ' ComboBox6 at index 0 empties slot6. Every other index, -1 included, builds the quoted
        ' line.
        If ComboBox6.SelectedIndex = 0 Then
            ' An empty slot6 leaves the sixth icon line as four tabs only, so the following lines
            ' keep their places.
            slot6.Text = ""
        Else
            ' With no selection in ComboBox6, the line still carries Q.Text marks and the flag,
            ' with an empty name between the first pair.
            slot6.Text = Q.Text & ComboBox6.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot6 & Q.Text
        End If

        ' PictureBox7 is the slot 6 preview and is cleared when ComboBox6 is at index 0.
        If ComboBox6.SelectedIndex = 0 And My.Settings.slot6 = 1 Then
            ' ComboBox6 at 0 with flag 1 empties PictureBox7.
            PictureBox7.BackgroundImage = Nothing
        ElseIf ComboBox6.SelectedIndex = 0 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = Nothing
        End If
        If ComboBox6.SelectedIndex = 1 And My.Settings.slot6 = 1 Then
            ' The image table for PictureBox7 must stay the same as the other nine.
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox6.SelectedIndex = 1 And My.Settings.slot6 = 0 Then
            ' Index 1 with flag 0 gives PictureBox7 the plain cube_dispenser image.
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox6.SelectedIndex = 2 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox6.SelectedIndex = 2 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox6.SelectedIndex = 3 And My.Settings.slot6 = 1 Then
            ' Index 3 for slot 6 uses the _119px cube_hazard_on image.
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox6.SelectedIndex = 3 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox6.SelectedIndex = 4 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox6.SelectedIndex = 4 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox6.SelectedIndex = 5 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox6.SelectedIndex = 5 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox6.SelectedIndex = 6 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox6.SelectedIndex = 6 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox6.SelectedIndex = 7 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox6.SelectedIndex = 7 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox6.SelectedIndex = 8 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox6.SelectedIndex = 8 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox6.SelectedIndex = 9 And My.Settings.slot6 = 1 Then
            ' Index 9 with flag 1 gives the _119px turret_hazard_on image. The plain _119px
            ' turret_hazard image follows in the ElseIf for flag 0.
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox6.SelectedIndex = 9 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox6.SelectedIndex = 10 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox6.SelectedIndex = 10 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox6.SelectedIndex = 11 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox6.SelectedIndex = 11 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox6.SelectedIndex = 12 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox6.SelectedIndex = 12 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox6.SelectedIndex = 13 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox6.SelectedIndex = 13 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox6.SelectedIndex = 14 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox6.SelectedIndex = 14 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox6.SelectedIndex = 15 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox6.SelectedIndex = 15 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox6.SelectedIndex = 16 And My.Settings.slot6 = 1 Then
            ' Index 16 with flag 1 uses the _on__1_ blades_hazard resource for PictureBox7.
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox6.SelectedIndex = 16 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox6.SelectedIndex = 17 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox6.SelectedIndex = 17 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox6.SelectedIndex = 18 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox6.SelectedIndex = 18 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox6.SelectedIndex = 19 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox6.SelectedIndex = 19 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox6.SelectedIndex = 20 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox6.SelectedIndex = 20 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox6.SelectedIndex = 21 And My.Settings.slot6 = 1 Then
            ' Index 21 with flag 1 gives PictureBox7 the _119px pass_cube_on image.
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox6.SelectedIndex = 21 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox6.SelectedIndex = 22 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox6.SelectedIndex = 22 And My.Settings.slot6 = 0 Then
            PictureBox7.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox6.SelectedIndex = 23 And My.Settings.slot6 = 1 Then
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox6.SelectedIndex = 23 And My.Settings.slot6 = 0 Then
            ' Worked case for slot 6: ComboBox6 at 23 and CheckBox6 unticked. The flag is stored
            ' as 0 and slot6 gets the item text with 0. Blocks 0 to 22 fail on the index, and the
            ' index 23 If fails on the flag, so this assignment sets the plain laser_field image.
            PictureBox7.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 7
        If CheckBox7.Checked = True Then
            ' Slot 7 reads CheckBox7 into My.Settings.slot7, so the preview and the line agree on
            ' this pass.
            My.Settings.slot7 = 1
        ElseIf CheckBox7.Checked = False Then
            ' An unticked CheckBox7 stores 0 for slot 7.
            My.Settings.slot7 = 0
        End If

        ' Index 0 in ComboBox7 is the only case that empties slot7.
        If ComboBox7.SelectedIndex = 0 Then
            ' An empty slot7 keeps the seventh icon line in place as four tabs.
            slot7.Text = ""
        Else
            ' The slot 7 line holds the ComboBox7 item text, not its index.
            slot7.Text = Q.Text & ComboBox7.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot7 & Q.Text
        End If

        ' PictureBox8 shows the slot 7 preview. Index 0 empties it regardless of CheckBox7.
        If ComboBox7.SelectedIndex = 0 And My.Settings.slot7 = 1 Then
            ' ComboBox7 at 0 with flag 1 empties PictureBox8.
            PictureBox8.BackgroundImage = Nothing
        ElseIf ComboBox7.SelectedIndex = 0 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = Nothing
        End If
        If ComboBox7.SelectedIndex = 1 And My.Settings.slot7 = 1 Then
            ' The on and off images for slot 7 depend only on My.Settings.slot7 being exactly 1 or
            ' 0, which the lines above guarantee.
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox7.SelectedIndex = 1 And My.Settings.slot7 = 0 Then
            ' Index 1 with flag 0 gives the plain cube_dispenser image in PictureBox8.
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox7.SelectedIndex = 2 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox7.SelectedIndex = 2 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox7.SelectedIndex = 3 And My.Settings.slot7 = 1 Then
            ' Index 3 for slot 7 uses the _119px cube_hazard_on image.
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox7.SelectedIndex = 3 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox7.SelectedIndex = 4 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox7.SelectedIndex = 4 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox7.SelectedIndex = 5 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox7.SelectedIndex = 5 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox7.SelectedIndex = 6 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox7.SelectedIndex = 6 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox7.SelectedIndex = 7 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox7.SelectedIndex = 7 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox7.SelectedIndex = 8 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox7.SelectedIndex = 8 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox7.SelectedIndex = 9 And My.Settings.slot7 = 1 Then
            ' Worked case: ComboBox7 at 9 with CheckBox7 unticked. This If fails on the flag, and
            ' the ElseIf assigns the plain _119px turret_hazard image to PictureBox8.
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox7.SelectedIndex = 9 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox7.SelectedIndex = 10 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox7.SelectedIndex = 10 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox7.SelectedIndex = 11 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox7.SelectedIndex = 11 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox7.SelectedIndex = 12 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox7.SelectedIndex = 12 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox7.SelectedIndex = 13 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox7.SelectedIndex = 13 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox7.SelectedIndex = 14 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox7.SelectedIndex = 14 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox7.SelectedIndex = 15 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox7.SelectedIndex = 15 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox7.SelectedIndex = 16 And My.Settings.slot7 = 1 Then
            ' Index 16 with flag 1 uses the _on__1_ blades_hazard resource.
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox7.SelectedIndex = 16 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox7.SelectedIndex = 17 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox7.SelectedIndex = 17 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox7.SelectedIndex = 18 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox7.SelectedIndex = 18 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox7.SelectedIndex = 19 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox7.SelectedIndex = 19 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox7.SelectedIndex = 20 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox7.SelectedIndex = 20 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox7.SelectedIndex = 21 And My.Settings.slot7 = 1 Then
            ' Index 21 with flag 1 gives the _119px pass_cube_on image.
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox7.SelectedIndex = 21 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox7.SelectedIndex = 22 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox7.SelectedIndex = 22 And My.Settings.slot7 = 0 Then
            PictureBox8.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox7.SelectedIndex = 23 And My.Settings.slot7 = 1 Then
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox7.SelectedIndex = 23 And My.Settings.slot7 = 0 Then
            ' Index 23 with flag 0 gives plain laser_field, closing the slot 7 table.
            PictureBox8.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 8
        If CheckBox8.Checked = True Then
            ' Slot 8 stores CheckBox8 as 1 or 0 in My.Settings.slot8.
            My.Settings.slot8 = 1
        ElseIf CheckBox8.Checked = False Then
            ' An unticked CheckBox8 stores 0 for slot 8.
            My.Settings.slot8 = 0
        End If

        ' Only index 0 sends slot 8 to the empty branch. Any other value, including -1 when
        ' nothing is chosen, builds the quoted line.
        If ComboBox8.SelectedIndex = 0 Then
            ' An empty slot8 leaves the eighth icon line as four tabs, so slot9 and slot10 still
            ' land on the ninth and tenth lines.
            slot8.Text = ""
        Else
            ' The eighth icon line, built from ComboBox8 and My.Settings.slot8 in the same shape
            ' as the rest.
            slot8.Text = Q.Text & ComboBox8.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot8 & Q.Text
        End If

        ' PictureBox9 is the slot 8 preview and is cleared for index 0.
        If ComboBox8.SelectedIndex = 0 And My.Settings.slot8 = 1 Then
            ' ComboBox8 at 0 with flag 1 empties PictureBox9.
            PictureBox9.BackgroundImage = Nothing
        ElseIf ComboBox8.SelectedIndex = 0 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = Nothing
        End If
        If ComboBox8.SelectedIndex = 1 And My.Settings.slot8 = 1 Then
            ' Indices for PictureBox9 follow the ComboBox8 item order, and the table ends at 23.
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox8.SelectedIndex = 1 And My.Settings.slot8 = 0 Then
            ' Index 1 with flag 0 gives PictureBox9 the plain cube_dispenser image.
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox8.SelectedIndex = 2 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox8.SelectedIndex = 2 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox8.SelectedIndex = 3 And My.Settings.slot8 = 1 Then
            ' Index 3 for slot 8 uses the _119px cube_hazard_on image.
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox8.SelectedIndex = 3 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox8.SelectedIndex = 4 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox8.SelectedIndex = 4 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox8.SelectedIndex = 5 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox8.SelectedIndex = 5 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox8.SelectedIndex = 6 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox8.SelectedIndex = 6 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox8.SelectedIndex = 7 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox8.SelectedIndex = 7 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox8.SelectedIndex = 8 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox8.SelectedIndex = 8 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox8.SelectedIndex = 9 And My.Settings.slot8 = 1 Then
            ' Index 9 with flag 1 gives the _119px turret_hazard_on image.
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox8.SelectedIndex = 9 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox8.SelectedIndex = 10 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox8.SelectedIndex = 10 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox8.SelectedIndex = 11 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox8.SelectedIndex = 11 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox8.SelectedIndex = 12 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox8.SelectedIndex = 12 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox8.SelectedIndex = 13 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox8.SelectedIndex = 13 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox8.SelectedIndex = 14 And My.Settings.slot8 = 1 Then
            ' Worked case: ComboBox8 at 14 with CheckBox8 ticked. The flag is 1, slot8 carries the
            ' item text with 1, and the light_bridge_on test above matches, so this ElseIf is
            ' skipped and PictureBox9 keeps the _on image.
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox8.SelectedIndex = 14 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox8.SelectedIndex = 15 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox8.SelectedIndex = 15 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox8.SelectedIndex = 16 And My.Settings.slot8 = 1 Then
            ' Index 16 with flag 1 uses the _on__1_ blades_hazard resource.
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox8.SelectedIndex = 16 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox8.SelectedIndex = 17 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox8.SelectedIndex = 17 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox8.SelectedIndex = 18 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox8.SelectedIndex = 18 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox8.SelectedIndex = 19 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox8.SelectedIndex = 19 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox8.SelectedIndex = 20 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox8.SelectedIndex = 20 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox8.SelectedIndex = 21 And My.Settings.slot8 = 1 Then
            ' Index 21 with flag 1 gives PictureBox9 the _119px pass_cube_on image.
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox8.SelectedIndex = 21 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox8.SelectedIndex = 22 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox8.SelectedIndex = 22 And My.Settings.slot8 = 0 Then
            PictureBox9.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox8.SelectedIndex = 23 And My.Settings.slot8 = 1 Then
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox8.SelectedIndex = 23 And My.Settings.slot8 = 0 Then
            ' Index 23 with flag 0 gives plain laser_field, the last preview change slot 8 can
            ' make in this pass.
            PictureBox9.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 9
        If CheckBox9.Checked = True Then
            ' Slot 9 takes CheckBox9 into My.Settings.slot9 before the steps that read it.
            My.Settings.slot9 = 1
        ElseIf CheckBox9.Checked = False Then
            ' An unticked CheckBox9 stores 0 for slot 9.
            My.Settings.slot9 = 0
        End If

        ' Index 0 empties slot9; every other index, -1 included, goes to the Else and builds the
        ' quoted line.
        If ComboBox9.SelectedIndex = 0 Then
            ' An empty slot9 leaves the ninth icon line as four tabs.
            slot9.Text = ""
        Else
            ' ComboBox9's item text and the slot 9 flag make up this line. An empty selection
            ' gives an empty name, not an empty line.
            slot9.Text = Q.Text & ComboBox9.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot9 & Q.Text
        End If

        ' PictureBox10 belongs to ComboBox9, following the one-higher numbering used by every
        ' slot.
        If ComboBox9.SelectedIndex = 0 And My.Settings.slot9 = 1 Then
            ' ComboBox9 at 0 with flag 1 empties PictureBox10.
            PictureBox10.BackgroundImage = Nothing
        ElseIf ComboBox9.SelectedIndex = 0 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = Nothing
        End If
        If ComboBox9.SelectedIndex = 1 And My.Settings.slot9 = 1 Then
            ' The PictureBox10 table must match the other slots entry for entry.
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox9.SelectedIndex = 1 And My.Settings.slot9 = 0 Then
            ' Index 1 with flag 0 gives the plain cube_dispenser image in PictureBox10.
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox9.SelectedIndex = 2 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox9.SelectedIndex = 2 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox9.SelectedIndex = 3 And My.Settings.slot9 = 1 Then
            ' Index 3 for slot 9 uses the _119px cube_hazard_on image.
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox9.SelectedIndex = 3 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox9.SelectedIndex = 4 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox9.SelectedIndex = 4 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox9.SelectedIndex = 5 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox9.SelectedIndex = 5 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox9.SelectedIndex = 6 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox9.SelectedIndex = 6 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox9.SelectedIndex = 7 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox9.SelectedIndex = 7 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox9.SelectedIndex = 8 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox9.SelectedIndex = 8 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox9.SelectedIndex = 9 And My.Settings.slot9 = 1 Then
            ' Index 9 with flag 1 gives the _119px turret_hazard_on image in PictureBox10.
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox9.SelectedIndex = 9 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox9.SelectedIndex = 10 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox9.SelectedIndex = 10 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox9.SelectedIndex = 11 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox9.SelectedIndex = 11 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox9.SelectedIndex = 12 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox9.SelectedIndex = 12 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox9.SelectedIndex = 13 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox9.SelectedIndex = 13 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox9.SelectedIndex = 14 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox9.SelectedIndex = 14 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox9.SelectedIndex = 15 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox9.SelectedIndex = 15 And My.Settings.slot9 = 0 Then
            ' Worked case: ComboBox9 at 15 with CheckBox9 unticked. The bridge_shield_on test
            ' above fails on the flag, so this ElseIf sets the plain bridge_shield image. The
            ' index 14 light_bridge block just before it failed on the index.
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox9.SelectedIndex = 16 And My.Settings.slot9 = 1 Then
            ' Index 16 with flag 1 uses the _on__1_ blades_hazard resource.
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox9.SelectedIndex = 16 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox9.SelectedIndex = 17 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox9.SelectedIndex = 17 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox9.SelectedIndex = 18 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox9.SelectedIndex = 18 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox9.SelectedIndex = 19 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox9.SelectedIndex = 19 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox9.SelectedIndex = 20 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox9.SelectedIndex = 20 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox9.SelectedIndex = 21 And My.Settings.slot9 = 1 Then
            ' Index 21 with flag 1 gives the _119px pass_cube_on image.
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox9.SelectedIndex = 21 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox9.SelectedIndex = 22 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox9.SelectedIndex = 22 And My.Settings.slot9 = 0 Then
            PictureBox10.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox9.SelectedIndex = 23 And My.Settings.slot9 = 1 Then
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox9.SelectedIndex = 23 And My.Settings.slot9 = 0 Then
            ' Index 23 with flag 0 gives plain laser_field. This closes the slot 9 table, and slot
            ' 10 follows.
            PictureBox10.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If
        'creates the lines for tally 10
        If CheckBox10.Checked = True Then
            ' The last slot stores CheckBox10 in My.Settings.slot10. This is the final flag
            ' written before the config text is built.
            My.Settings.slot10 = 1
        ElseIf CheckBox10.Checked = False Then
            ' An unticked CheckBox10 stores 0 for slot 10, the last flag set in this pass.
            My.Settings.slot10 = 0
        End If

        ' Index 0 empties slot10; any other index, -1 included, builds the quoted line.
        If ComboBox10.SelectedIndex = 0 Then
            ' An empty slot10 leaves the tenth icon line as four tabs, directly followed by a line
            ' break and subclose.Text.
            slot10.Text = ""
        Else
            ' The tenth icon line is the last one before subclose.Text in the built config.
            slot10.Text = Q.Text & ComboBox10.SelectedItem & Q.Text & " " & Q.Text & My.Settings.slot10 & Q.Text
        End If

        ' PictureBox11 is the slot 10 preview and is cleared when ComboBox10 is at index 0.
        If ComboBox10.SelectedIndex = 0 And My.Settings.slot10 = 1 Then
            ' ComboBox10 at 0 with flag 1 empties PictureBox11.
            PictureBox11.BackgroundImage = Nothing
        ElseIf ComboBox10.SelectedIndex = 0 And My.Settings.slot10 = 0 Then
            ' ComboBox10 at 0 with flag 0 also empties PictureBox11, so every index 0 pass leaves
            ' the slot 10 preview blank.
            PictureBox11.BackgroundImage = Nothing
        End If
        If ComboBox10.SelectedIndex = 1 And My.Settings.slot10 = 1 Then
            ' For slot 10, an index outside 0 to 23 leaves PictureBox11 unchanged, as in every
            ' other slot.
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser_on
        ElseIf ComboBox10.SelectedIndex = 1 And My.Settings.slot10 = 0 Then
            ' Index 1 with flag 0 gives PictureBox11 the plain cube_dispenser image.
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_cube_dispenser
        End If
        If ComboBox10.SelectedIndex = 2 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button_on
        ElseIf ComboBox10.SelectedIndex = 2 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_cube_button
        End If
        If ComboBox10.SelectedIndex = 3 And My.Settings.slot10 = 1 Then
            ' Index 3 for slot 10 uses the _119px cube_hazard_on image.
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard_on
        ElseIf ComboBox10.SelectedIndex = 3 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_cube_hazard
        End If
        If ComboBox10.SelectedIndex = 4 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water_on
        ElseIf ComboBox10.SelectedIndex = 4 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_dirty_water
        End If
        If ComboBox10.SelectedIndex = 5 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard_on
        ElseIf ComboBox10.SelectedIndex = 5 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_water_hazard
        End If
        If ComboBox10.SelectedIndex = 6 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard_on
        ElseIf ComboBox10.SelectedIndex = 6 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_crusher_hazard
        End If
        If ComboBox10.SelectedIndex = 7 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection_on
        ElseIf ComboBox10.SelectedIndex = 7 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_laser_redirection
        End If
        If ComboBox10.SelectedIndex = 8 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor_on
        ElseIf ComboBox10.SelectedIndex = 8 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_laser_sensor
        End If
        If ComboBox10.SelectedIndex = 9 And My.Settings.slot10 = 1 Then
            ' Index 9 with flag 1 gives the _119px turret_hazard_on image.
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard_on
        ElseIf ComboBox10.SelectedIndex = 9 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_turret_hazard
        End If
        If ComboBox10.SelectedIndex = 10 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard_on
        ElseIf ComboBox10.SelectedIndex = 10 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_laser_hazard
        End If
        If ComboBox10.SelectedIndex = 11 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter_on
        ElseIf ComboBox10.SelectedIndex = 11 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_fling_enter
        End If
        If ComboBox10.SelectedIndex = 12 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit_on
        ElseIf ComboBox10.SelectedIndex = 12 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_fling_exit
        End If
        If ComboBox10.SelectedIndex = 13 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate_on
        ElseIf ComboBox10.SelectedIndex = 13 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_faith_plate
        End If
        If ComboBox10.SelectedIndex = 14 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge_on
        ElseIf ComboBox10.SelectedIndex = 14 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_light_bridge
        End If
        If ComboBox10.SelectedIndex = 15 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield_on
        ElseIf ComboBox10.SelectedIndex = 15 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_bridge_shield
        End If
        If ComboBox10.SelectedIndex = 16 And My.Settings.slot10 = 1 Then
            ' Index 16 with flag 1 uses the _on__1_ blades_hazard resource.
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard_on__1_
        ElseIf ComboBox10.SelectedIndex = 16 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_blades_hazard
        End If
        If ComboBox10.SelectedIndex = 17 And My.Settings.slot10 = 1 Then
            ' Worked case: ComboBox10 at 17 with CheckBox10 ticked. The flag is 1, slot10 holds
            ' the item text with 1, and this If matches, so PictureBox11 shows
            ' excursion_funnel_on. The index 18 block right after it is for excursion_switch, a
            ' different pair.
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel_on
        ElseIf ComboBox10.SelectedIndex = 17 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_funnel
        End If
        If ComboBox10.SelectedIndex = 18 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch_on
        ElseIf ComboBox10.SelectedIndex = 18 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_excursion_switch
        End If
        If ComboBox10.SelectedIndex = 19 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel_on
        ElseIf ComboBox10.SelectedIndex = 19 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_repulsion_gel
        End If
        If ComboBox10.SelectedIndex = 20 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel_on
        ElseIf ComboBox10.SelectedIndex = 20 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_propulsion_gel
        End If
        If ComboBox10.SelectedIndex = 21 And My.Settings.slot10 = 1 Then
            ' Index 21 with flag 1 gives the _119px pass_cube_on image.
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube_on
        ElseIf ComboBox10.SelectedIndex = 21 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_pass_cube
        End If
        If ComboBox10.SelectedIndex = 22 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_player_button_on
        ElseIf ComboBox10.SelectedIndex = 22 And My.Settings.slot10 = 0 Then
            PictureBox11.BackgroundImage = My.Resources._120px_Chamber_icon_player_button
        End If
        If ComboBox10.SelectedIndex = 23 And My.Settings.slot10 = 1 Then
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field_on
        ElseIf ComboBox10.SelectedIndex = 23 And My.Settings.slot10 = 0 Then
            ' Index 23 with flag 0 gives plain laser_field. This is the final preview assignment
            ' of the pass, and only the TextBox3 build and the timer calls follow.
            PictureBox11.BackgroundImage = My.Resources._119px_Chamber_icon_laser_field
        End If

        'builds the config file text
        If CheckBox11.Checked = True Then
            ' TextBox3 is emptied and then rebuilt in full by the next statement, so the text is
            ' replaced rather than appended to and nothing from an earlier pass survives. In this
            ' ticked layout the code itself adds 21 vbCrLf breaks. There is one after each of the
            ' comment, name, brace, Map data, level, total, flicker and dirt lines, then one for
            ' the blank line, one after the icon brace, ten after the slot lines and one after
            ' subclose.Text. Any breaks inside header.Text, icons.Text, subclose.Text or
            ' footer.Text come on top of those.
            TextBox3.Text = Nothing
            ' When CheckBox11 is ticked, the dirt line is written between the flicker line and the
            ' blank line, and its value is taken from Label7.Text. Apart from that line, this text
            ' must stay identical to the unticked branch below, so any layout change has to be
            ' made in both places. The code writes two opening braces, one after the TextBox1 line
            ' and one after icons.Text, and no closing brace. Both are closed only by whatever
            ' subclose.Text and footer.Text hold, and those come last. No line break is added
            ' after header.Text, and none between icons.Text and the three tabs before its brace,
            ' so any break at those points has to come from the end of those texts. lvlnmbr.Text,
            ' totlvl.Text, flicker.Text and dirt.Text each get only a trailing Q.Text after their
            ' value, so whatever opens each value has to be part of those label texts. For
            ' example, a NumericUpDown1 value of 3 writes lvlnmbr.Text, then 3, then Q.Text.
            TextBox3.Text = header.Text & vbTab & vbTab & "//" & TextBox2.Text & vbCrLf & vbTab & vbTab & Q.Text & TextBox1.Text & Q.Text & vbCrLf & vbTab & vbTab & "{" & vbCrLf & vbTab & vbTab & vbTab & "//Map data" & vbCrLf & vbTab & vbTab & vbTab & lvlnmbr.Text & NumericUpDown1.Value & Q.Text & vbCrLf & vbTab & vbTab & vbTab & totlvl.Text & NumericUpDown2.Value & Q.Text & vbCrLf & vbTab & vbTab & vbTab & flicker.Text & ComboBox11.Text & Q.Text & vbCrLf & vbTab & vbTab & vbTab & dirt.Text & Label7.Text & Q.Text & vbCrLf & vbCrLf & vbTab & vbTab & vbTab & icons.Text & vbTab & vbTab & vbTab & "{" & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot1.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot2.Text _
                & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot3.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot4.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot5.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot6.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot7.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot8.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot9.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot10.Text & vbCrLf & subclose.Text _
                & vbCrLf & footer.Text
        ElseIf CheckBox11.Checked = False Then
            ' TextBox3 is emptied here just as in the ticked branch. Without the dirt line this
            ' layout adds 20 breaks instead of 21. Every line from the blank line down therefore
            ' sits one line higher than when CheckBox11 is ticked, and neither Label7.Text nor
            ' dirt.Text is read.
            TextBox3.Text = Nothing
            ' With CheckBox11 unticked, the dirt line is left out entirely rather than written
            ' with an empty value, so the flicker line runs straight into the blank line and
            ' icons.Text. An empty TextBox2 still leaves a bare // line, and an empty TextBox1
            ' leaves two Q.Text side by side. ComboBox11.Text is used rather than an index, so the
            ' flicker value is whatever text that box shows.
            TextBox3.Text = header.Text & vbTab & vbTab & "//" & TextBox2.Text & vbCrLf & vbTab & vbTab & Q.Text & TextBox1.Text & Q.Text & vbCrLf & vbTab & vbTab & "{" & vbCrLf & vbTab & vbTab & vbTab & "//Map data" & vbCrLf & vbTab & vbTab & vbTab & lvlnmbr.Text & NumericUpDown1.Value & Q.Text & vbCrLf & vbTab & vbTab & vbTab & totlvl.Text & NumericUpDown2.Value & Q.Text & vbCrLf & vbTab & vbTab & vbTab & flicker.Text & ComboBox11.Text & Q.Text & vbCrLf & vbCrLf & vbTab & vbTab & vbTab & icons.Text & vbTab & vbTab & vbTab & "{" & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot1.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot2.Text _
                & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot3.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot4.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot5.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot6.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot7.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot8.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot9.Text & vbCrLf & vbTab & vbTab & vbTab & vbTab & slot10.Text & vbCrLf & subclose.Text _
                & vbCrLf & footer.Text
        End If

        ' Timer5 is started here, before Timer1 stops, so it runs only after a full rebuild of
        ' TextBox3 has been done.
        Timer5.Start()
        ' Timer1 stops itself after one full pass, so the slot lines, previews and TextBox3 stay
        ' as they are until Timer1 is started again.
        Timer1.Stop()

    End Sub

End Class
