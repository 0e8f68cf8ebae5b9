''' <summary>
''' Computes sizes for a chosen slide model from an opening width typed by the user, and shows a
''' picture and a note for that model. Picking an item in cmbVODILICA only changes ptbVODILICE and
''' Label11. The numbers appear when Button1 is clicked: that handler reads txtSVJETLIOTVOR, matches
''' the combo text against fixed model strings and fills txtSIRINAVOD, txtDUBINAVOD, txtSIRINAL,
''' txtVISINAL and txtVODILICA. The KeyPress handler keeps typed widths to digits so that the
''' string-to-number subtraction works. The click handler clears the combo text at its end, so every
''' calculation needs a fresh selection. The model strings in both handlers must match the combo
''' items character for character.
''' </summary>
Public Class VODILICE
    ''' <summary>
    ''' Runs in a fixed order: the warnings, then the size tables with the LADICA visibility switch
    ''' among them, then the reset of the inputs. The size tables are separate If blocks, not an
    ''' ElseIf chain, so every condition is tested on each click. At most one matches because the
    ''' model strings all differ. A combo text that matches none of them leaves the four size boxes
    ''' holding whatever an earlier click wrote.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The warnings only inform and nothing here exits the Sub. An empty model or width runs on
        ' through every table without a match and ends in the reset block at the bottom, which
        ' clears the form.
        If cmbVODILICA.Text = "" Then
            MsgBox("Odaberite vrstu vodilice!", MsgBoxStyle.OkOnly, "Upozorenje")
        End If
        ' This check comes after the model check, so a click with both inputs empty shows two
        ' warnings one after the other.
        If txtSVJETLIOTVOR.Text = "" Then
            MsgBox("Upisite velicinu svijetlog otvora elementa!", MsgBoxStyle.OkOnly, "Upozorenje")
        End If
        ' A pasted width that is not a number is dropped, so it counts as missing below.
        If txtSVJETLIOTVOR.Text <> "" And Not IsNumeric(txtSVJETLIOTVOR.Text) Then
            ' The warning is shown before the width is blanked, so the user learns why the value
            ' vanished.
            MsgBox("Molim unesite broj!", MsgBoxStyle.OkOnly, "Upozorenje")
            txtSVJETLIOTVOR.Text = ""
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 54x500" Then
            ' Subtracting a number from Text relies on implicit conversion. The width string
            ' becomes a number, and the result goes back into Text as a string. For a 600 mm
            ' opening, METABOX gives 600 - 32 = 568 for both the bottom and the back. The
            ' conversion needs the width to be a number, which the KeyPress filter enforces for
            ' typed keys and the check above for pasted text. A width under 32 gives a negative
            ' size, and nothing here rejects it.
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            ' Depth is a fixed number per model and is not derived from the width. Across this
            ' group the value written is 2 less than the length in the model text, so 300 gives
            ' 298 and 500 gives 498. Assigning an Integer to Text stores it as its digit string.
            txtDUBINAVOD.Text = 498
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            ' Height is fixed per profile: 54 gives 38, 86 gives 70, 118 gives 102 and 150 gives
            ' 134. Each is 16 less than the first number in the model text. The width affects only
            ' the two width boxes.
            txtVISINAL.Text = 38
            ' Copies the selected model into txtVODILICA, so the name stays on screen after the
            ' combo text is cleared at the end of this handler.
            txtVODILICA.Text = cmbVODILICA.Text

        End If
        ' Uses the same formula as the block above, and only the depth and height constants
        ' change. To add a length, copy a whole block and change the model string, the depth and
        ' the height together, since the whole group shares the width offset.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 86x300" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 298
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 70
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 86x350" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 348
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 70
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 86x400" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 398
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 70
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 86x450" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 448
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 70
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 86x500" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 498
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 70
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' The 118 profile writes 102 as its height. The width arithmetic is unchanged, so a 450 mm
        ' opening gives 418 in both width boxes.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 118x300" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 298
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 102
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 118x350" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 348
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 102
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 118x400" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 398
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 102
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 118x450" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 448
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 102
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 118x500" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 498
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 102
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' The 150 profile writes 134. Selecting it also sets a Label11 note, which this handler
        ' leaves in place after a successful run.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 150x300" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 298
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 134
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 150x350" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 348
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 134
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 150x400" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 398
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 134
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 150x450" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 448
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 134
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "METABOX FDS 150x500" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 32
            txtDUBINAVOD.Text = 498
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 32
            txtVISINAL.Text = 134
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' This group uses two offsets: txtSIRINAVOD is the width minus 75 and txtSIRINAL is the
        ' width minus 87. A 600 mm opening gives 525 and 513. Depth is 376 for the 400MM items,
        ' 426 for 450MM and 476 for 500MM.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO C 400MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            ' Height depends only on the letter in the model text: C writes 167, D writes 199 and
            ' M writes 84, for every length.
            txtVISINAL.Text = 167
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO C 450MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 167
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO C 500MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 167
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' D rows differ from C rows only in the height, 199 instead of 167. Depth still comes from
        ' the length in the model text.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO D 400MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO D 450MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO D 500MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' M rows write 84, the lowest height in this group. For a 500 mm opening, txtSIRINAVOD
        ' becomes 425 and txtSIRINAL becomes 413.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO M 400MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO M 450MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX BLUM ANTARO M 500MM - KOMPLET" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 75
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 87
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If


        ' The offsets here are 86 for txtSIRINAVOD and 97 for txtSIRINAL, so a 600 mm opening
        ' gives 514 and 503. Depth steps by 50 with the length, from 276 for 300 up to 476 for
        ' 500.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 300" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 276
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' Each PUSH-OPEN or PUSH OPEN item writes the same four numbers as its plain counterpart.
        ' It differs only in the model name copied to txtVODILICA and in the picture the selection
        ' handler shows.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 300 PUSH-OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 276
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 350" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 326
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' The height follows the letter after the length: items with B write 135, items with D
        ' write 199, and items with A or with no letter write 84.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 350B" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 326
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 350D" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 326
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 350 B PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 326
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If


        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 350 D PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 326
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' 400A and 400 PUSH OPEN write identical values: depth 376 and height 84.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 400A" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 400B" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 400D" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 400 PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 400B PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 400D PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 376
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' This item has no letter after 450 but writes the same height of 84 as the A rows.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 450" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 450B" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 450D" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 450A PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' The condition compares exact text, so the two spaces before PUSH must stay identical
        ' here, in the combo item and in the Select Case label of the selection handler. Otherwise
        ' the item computes nothing.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 450B  PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 450 D PUSH OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 426
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' The 500 rows use a depth of 476. A 900 mm opening gives 814 and 803 in the two width
        ' boxes.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 500A" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 500B" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 500D" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If


        ' The 500 items spell the suffix PUSH-OPEN with a hyphen, while the 350, 400 and 450 items
        ' use a space. The comparison is exact, so each string must match its combo item as
        ' written.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 500A PUSH-OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 84
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 500B PUSH-OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 135
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "TANDEMBOX FDS 500D PUSH-OPEN" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 86
            txtDUBINAVOD.Text = 476
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 97
            txtVISINAL.Text = 199
            txtVODILICA.Text = cmbVODILICA.Text
        End If


        ' Only the plain LADICA models with a width hide the size boxes and their labels. Every
        ' other model, a missing width and an empty selection fall into the Else, which makes
        ' them visible again, so visibility is set afresh on each click. This check runs after all
        ' the TANDEMBOX blocks and before the SMART SLIDE blocks. For LADICA it writes only the
        ' model name, so sizes from an earlier run stay in the hidden boxes.
        If txtSVJETLIOTVOR.Text <> "" And (cmbVODILICA.Text = "VODILICA LADICA 250" Or cmbVODILICA.Text = "VODILICA LADICA 300" Or cmbVODILICA.Text = "VODILICA LADICA 350" Or cmbVODILICA.Text = "VODILICA LADICA 400" Or cmbVODILICA.Text = "VODILICA LADICA 450" Or cmbVODILICA.Text = "VODILICA LADICA 500") Then

            ' Hides the four size boxes and six labels. For these items only the model name, the
            ' picture and the note set by the selection handler stay visible.
            txtSIRINAVOD.Visible = False
            txtDUBINAVOD.Visible = False
            txtSIRINAL.Visible = False
            txtVISINAL.Visible = False

            Label1.Visible = False
            Label4.Visible = False
            Label6.Visible = False
            Label2.Visible = False
            Label5.Visible = False
            Label7.Visible = False

            txtVODILICA.Text = cmbVODILICA.Text
        Else
            ' Restores the boxes that a previous LADICA run hid. This branch also runs for the
            ' size-table models above and for the SMART SLIDE items below, which is why they show
            ' their numbers. It also runs on an empty width or selection, where the reset block
            ' then blanks the text.
            txtSIRINAVOD.Visible = True
            txtDUBINAVOD.Visible = True
            txtSIRINAL.Visible = True
            txtVISINAL.Visible = True

            Label1.Visible = True
            Label4.Visible = True
            Label6.Visible = True
            Label2.Visible = True
            Label5.Visible = True
            Label7.Visible = True

            ' Writing the combo text here means txtVODILICA follows the selection even for a text
            ' that no size table matched. With an empty combo the box becomes empty, and the reset
            ' block blanks it again.
            txtVODILICA.Text = cmbVODILICA.Text
        End If


        ' This group writes the width minus 30 to txtSIRINAVOD and the width minus 46 to
        ' txtSIRINAL, so 600 gives 570 and 554. Depth is 10 less than the length in the model
        ' text, from 240 for 250 up to 490 for 500. The Else above has already made these boxes
        ' visible.
        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "VODILICA SMART SLIDE 250" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 30
            txtDUBINAVOD.Text = 240
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 46
            ' txtVISINAL gets the literal "/" rather than a number, so after a click this box does
            ' not always hold a numeric value.
            txtVISINAL.Text = "/"
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "VODILICA SMART SLIDE 300" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 30
            txtDUBINAVOD.Text = 290
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 46
            txtVISINAL.Text = "/"
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "VODILICA SMART SLIDE 350" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 30
            txtDUBINAVOD.Text = 340
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 46
            txtVISINAL.Text = "/"
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "VODILICA SMART SLIDE 400" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 30
            txtDUBINAVOD.Text = 390
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 46
            txtVISINAL.Text = "/"
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "VODILICA SMART SLIDE 450" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 30
            txtDUBINAVOD.Text = 440
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 46
            txtVISINAL.Text = "/"
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        If txtSVJETLIOTVOR.Text <> "" And cmbVODILICA.Text = "VODILICA SMART SLIDE 500" Then
            txtSIRINAVOD.Text = txtSVJETLIOTVOR.Text - 30
            txtDUBINAVOD.Text = 490
            txtSIRINAL.Text = txtSVJETLIOTVOR.Text - 46
            txtVISINAL.Text = "/"
            txtVODILICA.Text = cmbVODILICA.Text
        End If

        ' Runs when either input was missing, including after a non-numeric width was cleared
        ' above. It blanks every output box, so a failed click never leaves sizes from an earlier
        ' model next to the new warning.
        If cmbVODILICA.Text = "" Or txtSVJETLIOTVOR.Text = "" Then
            txtSIRINAVOD.Text = ""
            txtDUBINAVOD.Text = ""
            txtSIRINAL.Text = ""
            txtVISINAL.Text = ""

            ' The width is wiped too, so after a missing model the user must retype the width as
            ' well as pick a model.
            txtSVJETLIOTVOR.Text = ""
            txtVODILICA.Text = ""
            ' Label11 is cleared only on this path. After a successful calculation it keeps the
            ' note set when the item was selected.
            Label11.Text = ""

        End If
        ' The picture is removed only when no model was chosen. With a model but no width, the
        ' picture from the selection stays.
        If cmbVODILICA.Text = "" Then
            ptbVODILICE.Image = Nothing
        End If
        ' Clearing the combo on every click means a second click without a new selection takes the
        ' empty-model path. It warns, blanks the results just computed and removes the picture.
        ' After a successful click, the picture and txtVODILICA stay until that next click.
        cmbVODILICA.Text = ""

    End Sub
    ''' <summary>
    ''' Updates only the preview. It picks a resource picture for ptbVODILICE and a note for Label11
    ''' from the selected item and writes no sizes; Button1_Click does the arithmetic.
    ''' </summary>
    Private Sub cmbVODILICA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVODILICA.SelectedIndexChanged

        ' The item text is matched exactly against each Case. An item with no Case leaves the
        ' picture and note from the previous selection in place.
        Select Case cmbVODILICA.SelectedItem.ToString()


            Case "METABOX FDS 54x500"
                ptbVODILICE.Image = My.Resources.MB_54_500_V

                Label11.Text = ""
            Case "METABOX FDS 86x300"
                ' Every length in the 86 profile reuses MB_86_300_V, and the 118 and 150 rows
                ' below likewise reuse their 300 picture. Only the profile changes what is shown.
                ptbVODILICE.Image = My.Resources.MB_86_300_V

                Label11.Text = ""
            Case "METABOX FDS 86x350"
                ptbVODILICE.Image = My.Resources.MB_86_300_V

                Label11.Text = ""
            Case "METABOX FDS 86x400"
                ptbVODILICE.Image = My.Resources.MB_86_300_V

                Label11.Text = ""
            Case "METABOX FDS 86x450"
                ptbVODILICE.Image = My.Resources.MB_86_300_V

                Label11.Text = ""
            Case "METABOX FDS 86x500"
                ptbVODILICE.Image = My.Resources.MB_86_300_V

                Label11.Text = ""

            Case "METABOX FDS 118x300"
                ptbVODILICE.Image = My.Resources.MB_118_300_V

                Label11.Text = ""
            Case "METABOX FDS 118x350"
                ptbVODILICE.Image = My.Resources.MB_118_300_V

                Label11.Text = ""
            Case "METABOX FDS 118x400"
                ptbVODILICE.Image = My.Resources.MB_118_300_V

                Label11.Text = ""
            Case "METABOX FDS 118x450"
                ptbVODILICE.Image = My.Resources.MB_118_300_V

                Label11.Text = ""
            Case "METABOX FDS 118x500"
                ptbVODILICE.Image = My.Resources.MB_118_300_V

                Label11.Text = ""

            Case "METABOX FDS 150x300"
                ptbVODILICE.Image = My.Resources.MB_150_300_V

                ' Only the 150 profile in this group sets a note. The other profiles clear
                ' Label11, so a note from an earlier pick does not linger.
                Label11.Text = "Povisiti ledja ukoliko stavljate reling sipku"
            Case "METABOX FDS 150x350"
                ptbVODILICE.Image = My.Resources.MB_150_300_V

                Label11.Text = "Povisiti ledja ukoliko stavljate reling sipku"
            Case "METABOX FDS 150x400"
                ptbVODILICE.Image = My.Resources.MB_150_300_V

                Label11.Text = "Povisiti ledja ukoliko stavljate reling sipku"
            Case "METABOX FDS 150x450"
                ptbVODILICE.Image = My.Resources.MB_150_300_V

                Label11.Text = "Povisiti ledja ukoliko stavljate reling sipku"
            Case "METABOX FDS 150x500"
                ptbVODILICE.Image = My.Resources.MB_150_300_V

                Label11.Text = "Povisiti ledja ukoliko stavljate reling sipku"

            Case "TANDEMBOX BLUM ANTARO C 400MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_C

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO C 450MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_C

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO C 500MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_C

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO D 400MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_D

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO D 450MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_D

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO D 500MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_D

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO M 400MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_M

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO M 450MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_M

                Label11.Text = ""
            Case "TANDEMBOX BLUM ANTARO M 500MM - KOMPLET"
                ptbVODILICE.Image = My.Resources.BLUM_ANTARO_M

                Label11.Text = ""


            Case "TANDEMBOX FDS 300"
                ptbVODILICE.Image = My.Resources.FDS_A

                Label11.Text = ""
            Case "TANDEMBOX FDS 300 PUSH-OPEN"
                ' Push-open items map to resources containing _TO and plain items to resources
                ' without it. The letter A, B or D in the resource follows the letter in the model
                ' text, and an item with no letter gets A.
                ptbVODILICE.Image = My.Resources.FDS_A_TO

                Label11.Text = ""
            Case "TANDEMBOX FDS 350"
                ptbVODILICE.Image = My.Resources.FDS_A

                Label11.Text = ""
            Case "TANDEMBOX FDS 350B"
                ptbVODILICE.Image = My.Resources.FDS_B

                Label11.Text = ""
            Case "TANDEMBOX FDS 350D"
                ptbVODILICE.Image = My.Resources.FDS_D

                Label11.Text = ""
            Case "TANDEMBOX FDS 350 B PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_B_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 350 D PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_D_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 400A"
                ptbVODILICE.Image = My.Resources.FDS_A_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 400B"
                ptbVODILICE.Image = My.Resources.FDS_B_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 400D"
                ptbVODILICE.Image = My.Resources.FDS_D_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 400 PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_A_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 400B PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_B_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 400D PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_D_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 450"
                ptbVODILICE.Image = My.Resources.FDS_A_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 450B"
                ptbVODILICE.Image = My.Resources.FDS_B_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 450D"
                ptbVODILICE.Image = My.Resources.FDS_D_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 450A PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_A_TO_OKOV

                Label11.Text = ""
            ' This is the same double-space string as in Button1_Click, and both must be edited
            ' together with the combo item.
            Case "TANDEMBOX FDS 450B  PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_B_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 450 D PUSH OPEN"
                ptbVODILICE.Image = My.Resources.FDS_D_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 500A"
                ptbVODILICE.Image = My.Resources.FDS_A_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 500B"
                ptbVODILICE.Image = My.Resources.FDS_B_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 500D"
                ptbVODILICE.Image = My.Resources.FDS_D_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 500A PUSH-OPEN"
                ptbVODILICE.Image = My.Resources.FDS_A_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 500B PUSH-OPEN"
                ptbVODILICE.Image = My.Resources.FDS_B_TO_OKOV

                Label11.Text = ""
            Case "TANDEMBOX FDS 500D PUSH-OPEN"
                ptbVODILICE.Image = My.Resources.FDS_D_TO_OKOV

                Label11.Text = ""



            Case "VODILICA LADICA 250"
                ptbVODILICE.Image = My.Resources.OBICNA

                ' Button1_Click hides the size boxes for LADICA items. This note survives a
                ' successful click, so it is the only size guidance shown for them.
                Label11.Text = "Svijetli otvor - 26 mm je raspoloziv prostor"
            Case "VODILICA LADICA 300"
                ptbVODILICE.Image = My.Resources.OBICNA

                Label11.Text = "Svijetli otvor - 26 mm je raspoloziv prostor"
            Case "VODILICA LADICA 350"
                ptbVODILICE.Image = My.Resources.OBICNA

                Label11.Text = "Svijetli otvor - 26 mm je raspoloziv prostor"
            Case "VODILICA LADICA 400"
                ptbVODILICE.Image = My.Resources.OBICNA

                Label11.Text = "Svijetli otvor - 26 mm je raspoloziv prostor"
            Case "VODILICA LADICA 450"
                ptbVODILICE.Image = My.Resources.OBICNA

                Label11.Text = "Svijetli otvor - 26 mm je raspoloziv prostor"
            Case "VODILICA LADICA 500"
                ptbVODILICE.Image = My.Resources.OBICNA

                Label11.Text = "Svijetli otvor - 26 mm je raspoloziv prostor"

            Case "VODILICA SMART SLIDE 250"
                ptbVODILICE.Image = My.Resources.SMARTSLIDE_OKOV

                ' This note goes with the "/" that Button1_Click writes to txtVISINAL for these
                ' items, which get no numeric height.
                Label11.Text = "Visina stranica prilagodjena visini fronte"
            Case "VODILICA SMART SLIDE 300"
                ptbVODILICE.Image = My.Resources.SMARTSLIDE_OKOV

                Label11.Text = "Visina stranica prilagodjena visini fronte"
            Case "VODILICA SMART SLIDE 350"
                ptbVODILICE.Image = My.Resources.SMARTSLIDE_OKOV

                Label11.Text = "Visina stranica prilagodjena visini fronte"
            Case "VODILICA SMART SLIDE 400"
                ptbVODILICE.Image = My.Resources.SMARTSLIDE_OKOV

                Label11.Text = "Visina stranica prilagodjena visini fronte"
            Case "VODILICA SMART SLIDE 450"
                ptbVODILICE.Image = My.Resources.SMARTSLIDE_OKOV

                Label11.Text = "Visina stranica prilagodjena visini fronte"
            Case "VODILICA SMART SLIDE 500"
                ptbVODILICE.Image = My.Resources.SMARTSLIDE_OKOV

                Label11.Text = "Visina stranica prilagodjena visini fronte"

        End Select
    End Sub
    ''' <summary>
    ''' Allows only the digits 0 to 9 and backspace, so a typed width is a whole number with no sign
    ''' or decimal separator. Every other typed character is swallowed and a warning is shown for
    ''' each one.
    ''' </summary>
    Private Sub txtSVJETLIOTVOR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSVJETLIOTVOR.KeyPress
        ' And binds tighter than Or, so this reads as (code 48 to 57) Or code 8. Codes 48 to 57
        ' are the characters 0 to 9, and 8 is backspace. VB evaluates both sides of And, which
        ' does no harm here.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8 Then
            'do nothing
        Else
            ' Setting Handled to True stops the TextBox from inserting the character, so the
            ' rejected key never reaches Text. The message box then opens once for each rejected
            ' key.
            e.Handled = True
            MessageBox.Show("Molim unesite broj!")
        End If
    End Sub
End Class
