' Switches the converter form between four parallel frames, each with eight input boxes and
' matching result labels, and keeps the user's entries when moving from one frame to another. One
' call to SetValues hides every frame and enables or disables the MSU input boxes. It then runs
' integerCheck over all 32 input boxes while bChange is False. In the Select Case, it copies text
' from the frame named by gsCurrentPriceType into the chosen frame. Each real type then reruns its
' eight TextChanged handlers, shows its frame, relabels the shared headings and records itself in
' gsCurrentPriceType. That variable is the only record of the previous selection, so it must be
' read before it is overwritten.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmQConverter
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shows the frame for the chosen unit type, carries the entered values over from the frame of
    ''' the previous type held in gsCurrentPriceType, and recalculates the results. sConversionType
    ''' is ByRef, so outside the SELECTSLOPENAME case the caller's variable is overwritten with the
    ''' result of GetSlopeUnitType. If that result matches none of the Case labels, all four frames
    ''' stay hidden and gsCurrentPriceType is left unchanged.
    ''' </summary>
    Private Sub SetValues(ByRef sConversionType As String)
        ' All four frames start hidden, and each Case below shows exactly one, so at most one
        ' frame is visible when the method returns.
        fraMSU.Visible = False
        FraMSG.Visible = False
        fraENG.Visible = False
        fraUser.Visible = False
        ' This test uses the caller's raw string, before GetSlopeUnitType runs. Only the eight MSU
        ' input boxes are disabled or enabled here. The MSG, ENG and USR boxes keep whatever
        ' Enabled state they already had, which is enough because the placeholder case displays
        ' the MSU frame.
        If sConversionType = SELECTSLOPENAME Then
            txtMSUtoVU_MSU.Enabled = False
            txtVUtoMSU_VU.Enabled = False
            txtVUandMSUtoMSU_VUinput.Enabled = False
            txtVUandMSUtoMSU_MSUinput.Enabled = False
            txtMSUandMSUtoVU_MSUInput1.Enabled = False
            txtMSUandMSUtoVU_MSUInput2.Enabled = False
            txtMSUInputToVUandMSU.Enabled = False
            txtVUInputToVUandMSU.Enabled = False
        Else
            txtMSUtoVU_MSU.Enabled = True
            txtVUtoMSU_VU.Enabled = True
            txtVUandMSUtoMSU_VUinput.Enabled = True
            txtVUandMSUtoMSU_MSUinput.Enabled = True
            txtMSUandMSUtoVU_MSUInput1.Enabled = True
            txtMSUandMSUtoVU_MSUInput2.Enabled = True
            txtMSUInputToVUandMSU.Enabled = True
            txtVUInputToVUandMSU.Enabled = True
            ' The mapping runs only after the boxes are enabled. Its result, not the caller's
            ' original text, is what the Select Case below compares with "MSU", "MSG", "USR" and
            ' "ENG".
            sConversionType = GetSlopeUnitType(sConversionType)
        End If

        ' bChange is False only while the 32 integerCheck calls run and is set back to True before
        ' the Select Case, so the carry-over assignments and the direct handler calls below all
        ' run with bChange True.
        bChange = False
        'Ensure indexed text box values are updated
        Call integerCheck(txtMSUtoVU_MSU, 0, "0", False)
        Call integerCheck(txtVUtoMSU_VU, 0, "0", False)
        Call integerCheck(txtVUandMSUtoMSU_VUinput, 0, "0", False)
        Call integerCheck(txtVUandMSUtoMSU_MSUinput, 0, "0", False)
        ' This Input1 box, and the InputToVUandMSU box two lines down, get an empty string as the
        ' third argument where the other six boxes get "0". The same two positions get "" in the
        ' MSG, ENG and USR groups, so keep that pattern when adding or reordering boxes.
        Call integerCheck(txtMSUandMSUtoVU_MSUInput1, 0, "", False)
        Call integerCheck(txtMSUandMSUtoVU_MSUInput2, 0, "0", False)
        Call integerCheck(txtMSUInputToVUandMSU, 0, "", False)
        Call integerCheck(txtVUInputToVUandMSU, 0, "0", False)

        ' The MSG, ENG and USR groups are checked on every call, even though only one frame will
        ' be shown. Because of this, whichever frame is the source of the carry-over below has
        ' already been through integerCheck before its text is copied.
        Call integerCheck(txtMSGtoVU_MSG, 0, "0", False)
        Call integerCheck(txtVUtoMSG_VU, 0, "0", False)
        Call integerCheck(txtVUandMSGtoMSG_VUinput, 0, "0", False)
        Call integerCheck(txtVUandMSGtoMSG_MSGinput, 0, "0", False)
        Call integerCheck(txtMSGandMSGtoVU_MSGInput1, 0, "", False)
        Call integerCheck(txtMSGandMSGtoVU_MSGInput2, 0, "0", False)
        Call integerCheck(txtMSGInputToVUandMSG, 0, "", False)
        Call integerCheck(txtVUInputToVUandMSG, 0, "0", False)

        Call integerCheck(txtENGtoVU_ENG, 0, "0", False)
        Call integerCheck(txtVUtoENG_VU, 0, "0", False)
        Call integerCheck(txtVUandENGtoENG_VUinput, 0, "0", False)
        Call integerCheck(txtVUandENGtoENG_ENGinput, 0, "0", False)
        Call integerCheck(txtENGandENGtoVU_ENGInput1, 0, "", False)
        Call integerCheck(txtENGandENGtoVU_ENGInput2, 0, "0", False)
        Call integerCheck(txtENGInputToVUandENG, 0, "", False)
        Call integerCheck(txtVUInputToVUandENG, 0, "0", False)

        Call integerCheck(txtUSRtoVU_USR, 0, "0", False)
        Call integerCheck(txtVUtoUSR_VU, 0, "0", False)
        Call integerCheck(txtVUandUSRtoUSR_VUinput, 0, "0", False)
        Call integerCheck(txtVUandUSRtoUSR_USRinput, 0, "0", False)
        Call integerCheck(txtUSRandUSRtoVU_USRInput1, 0, "", False)
        Call integerCheck(txtUSRandUSRtoVU_USRInput2, 0, "0", False)
        Call integerCheck(txtUSRInputToVUandUSR, 0, "", False)
        Call integerCheck(txtVUInputToVUandUSR, 0, "0", False)
        bChange = True

        ' Each real-type case follows the same sequence: copy from the previous frame, set the
        ' note text, position the frame, rerun its eight handlers, show it, relabel the headings,
        ' and record the new type. Keep that order when adding a type.
        Select Case sConversionType

            ' This is the placeholder selection. The MSU frame is shown with its input boxes
            ' disabled and every result label reset to "0". No TextChanged handler is invoked, so
            ' nothing is recalculated until a real type is chosen. gsCurrentPriceType becomes
            ' "MSU", so the next switch carries values out of the MSU boxes.
            Case SELECTSLOPENAME
                ' The placeholder uses the MSU boxes as its display, so entries from an MSG, ENG
                ' or USR frame are moved into them. Coming from MSU itself, the boxes already hold
                ' the values and nothing is copied.
                If gsCurrentPriceType = "MSG" Then
                    txtMSUtoVU_MSU.Text = txtMSGtoVU_MSG.Text
                    txtVUtoMSU_VU.Text = txtVUtoMSG_VU.Text
                    txtVUandMSUtoMSU_VUinput.Text = txtVUandMSGtoMSG_VUinput.Text
                    txtVUandMSUtoMSU_MSUinput.Text = txtVUandMSGtoMSG_MSGinput.Text
                    txtMSUandMSUtoVU_MSUInput1.Text = txtMSGandMSGtoVU_MSGInput1.Text
                    txtMSUandMSUtoVU_MSUInput2.Text = txtMSGandMSGtoVU_MSGInput2.Text
                    txtMSUInputToVUandMSU.Text = txtMSGInputToVUandMSG.Text
                    txtVUInputToVUandMSU.Text = txtVUInputToVUandMSG.Text
                ElseIf gsCurrentPriceType = "ENG" Then
                    txtMSUtoVU_MSU.Text = txtENGtoVU_ENG.Text
                    txtVUtoMSU_VU.Text = txtVUtoENG_VU.Text
                    txtVUandMSUtoMSU_VUinput.Text = txtVUandENGtoENG_VUinput.Text
                    txtVUandMSUtoMSU_MSUinput.Text = txtVUandENGtoENG_ENGinput.Text
                    txtMSUandMSUtoVU_MSUInput1.Text = txtENGandENGtoVU_ENGInput1.Text
                    txtMSUandMSUtoVU_MSUInput2.Text = txtENGandENGtoVU_ENGInput2.Text
                    txtMSUInputToVUandMSU.Text = txtENGInputToVUandENG.Text
                    txtVUInputToVUandMSU.Text = txtVUInputToVUandENG.Text
                ElseIf gsCurrentPriceType = "USR" Then
                    txtMSUtoVU_MSU.Text = txtUSRtoVU_USR.Text
                    txtVUtoMSU_VU.Text = txtVUtoUSR_VU.Text
                    txtVUandMSUtoMSU_VUinput.Text = txtVUandUSRtoUSR_VUinput.Text
                    txtVUandMSUtoMSU_MSUinput.Text = txtVUandUSRtoUSR_USRinput.Text
                    txtMSUandMSUtoVU_MSUInput1.Text = txtUSRandUSRtoVU_USRInput1.Text
                    txtMSUandMSUtoVU_MSUInput2.Text = txtUSRandUSRtoVU_USRInput2.Text
                    txtMSUInputToVUandMSU.Text = txtUSRInputToVUandUSR.Text
                    txtVUInputToVUandMSU.Text = txtVUInputToVUandUSR.Text
                End If

                ' This note is word for word the one set in the MSU case below, so a change to one
                ' should be made to the other.
                lblDirections.Text = "NOTE:   When converting MSUs to Value Units, fractional results are rounded up.  When converting Value Units to MSUs, fractional results are rounded down.  Due to these rounding effects, multiple numbers of MSUs could be converted to the same number of Value Units."
                ' All four frames are placed at Left 0, Top 40, so they occupy the same spot and
                ' the Visible settings alone decide which one is seen.
                fraMSU.Left = 0
                fraMSU.Top = 40

                ' Worked case: coming from MSG with "250" in txtMSGtoVU_MSG, txtMSUtoVU_MSU now
                ' reads "250" but lblMSUtoVU_VU shows "0". The 250 is only converted after a real
                ' type is picked and that case reruns the handlers.
                lblMSUtoVU_VU.Text = "0"
                lblVUtoMSU_MSU.Text = "0"
                lblVUandMSUtoMSU_MSUOutput.Text = "0"
                lblMSUandMSUtoVU_VUOutput.Text = "0"
                lblMSUandMSUtoVU_MSUOutput.Text = "0"
                lblMSUVUToAdditionalVUs.Text = "0"
                lblMSUVUToMSUs.Text = "0"
                fraMSU.Visible = True

                ' lblMSU and lblValueUnit are rewritten by every case with the chosen unit, in the
                ' plural and in the rate caption, for example "ENGs" and "Value Units/ENG" for
                ' ENG.
                lblMSU.Text = "MSUs"
                lblValueUnit.Text = "Value Units/MSU"
                FraMSG.Visible = False
                fraENG.Visible = False
                fraUser.Visible = False
                gsCurrentPriceType = "MSU"
            Case "MSU"
                ' Values are copied only from the previous type's boxes. When gsCurrentPriceType
                ' is already "MSU", no branch matches and the MSU boxes keep their own values.
                If gsCurrentPriceType = "MSG" Then


                    txtMSUtoVU_MSU.Text = txtMSGtoVU_MSG.Text
                    txtVUtoMSU_VU.Text = txtVUtoMSG_VU.Text
                    txtVUandMSUtoMSU_VUinput.Text = txtVUandMSGtoMSG_VUinput.Text
                    txtVUandMSUtoMSU_MSUinput.Text = txtVUandMSGtoMSG_MSGinput.Text
                    txtMSUandMSUtoVU_MSUInput1.Text = txtMSGandMSGtoVU_MSGInput1.Text
                    txtMSUandMSUtoVU_MSUInput2.Text = txtMSGandMSGtoVU_MSGInput2.Text
                    txtMSUInputToVUandMSU.Text = txtMSGInputToVUandMSG.Text
                    txtVUInputToVUandMSU.Text = txtVUInputToVUandMSG.Text
                ElseIf gsCurrentPriceType = "ENG" Then
                    txtMSUtoVU_MSU.Text = txtENGtoVU_ENG.Text
                    txtVUtoMSU_VU.Text = txtVUtoENG_VU.Text
                    txtVUandMSUtoMSU_VUinput.Text = txtVUandENGtoENG_VUinput.Text
                    txtVUandMSUtoMSU_MSUinput.Text = txtVUandENGtoENG_ENGinput.Text
                    txtMSUandMSUtoVU_MSUInput1.Text = txtENGandENGtoVU_ENGInput1.Text
                    txtMSUandMSUtoVU_MSUInput2.Text = txtENGandENGtoVU_ENGInput2.Text
                    txtMSUInputToVUandMSU.Text = txtENGInputToVUandENG.Text
                    txtVUInputToVUandMSU.Text = txtVUInputToVUandENG.Text
                ElseIf gsCurrentPriceType = "USR" Then
                    txtMSUtoVU_MSU.Text = txtUSRtoVU_USR.Text
                    txtVUtoMSU_VU.Text = txtVUtoUSR_VU.Text
                    txtVUandMSUtoMSU_VUinput.Text = txtVUandUSRtoUSR_VUinput.Text
                    txtVUandMSUtoMSU_MSUinput.Text = txtVUandUSRtoUSR_USRinput.Text
                    txtMSUandMSUtoVU_MSUInput1.Text = txtUSRandUSRtoVU_USRInput1.Text
                    txtMSUandMSUtoVU_MSUInput2.Text = txtUSRandUSRtoVU_USRInput2.Text
                    txtMSUInputToVUandMSU.Text = txtUSRInputToVUandUSR.Text
                    txtVUInputToVUandMSU.Text = txtVUInputToVUandUSR.Text
                End If

                lblDirections.Text = "NOTE:   When converting MSUs to Value Units, fractional results are rounded up.  When converting Value Units to MSUs, fractional results are rounded down.  Due to these rounding effects, multiple numbers of MSUs could be converted to the same number of Value Units."
                fraMSU.Left = 0
                fraMSU.Top = 40
                ' The handlers are called directly instead of relying on the Text assignments
                ' above. When the previous type was already MSU nothing was assigned, and a
                ' WinForms TextBox does not raise TextChanged when Text is set to the value it
                ' already holds. These calls run after the carry-over, so they read the copied
                ' text and every result label matches the current inputs.
                txtMSUtoVU_MSU_TextChanged(txtMSUtoVU_MSU, New System.EventArgs())
                txtVUtoMSU_VU_TextChanged(txtVUtoMSU_VU, New System.EventArgs())
                txtVUandMSUtoMSU_VUinput_TextChanged(txtVUandMSUtoMSU_VUinput, New System.EventArgs())
                txtVUandMSUtoMSU_MSUinput_TextChanged(txtVUandMSUtoMSU_MSUinput, New System.EventArgs())
                txtMSUandMSUtoVU_MSUInput1_TextChanged(txtMSUandMSUtoVU_MSUInput1, New System.EventArgs())
                txtMSUandMSUtoVU_MSUInput2_TextChanged(txtMSUandMSUtoVU_MSUInput2, New System.EventArgs())
                txtMSUInputToVUandMSU_TextChanged(txtMSUInputToVUandMSU, New System.EventArgs())
                txtVUInputToVUandMSU_TextChanged(txtVUInputToVUandMSU, New System.EventArgs())

                ' The frame is made visible only after its eight handlers have run, so it appears
                ' with its results already filled in.
                fraMSU.Visible = True

                lblMSU.Text = "MSUs"
                lblValueUnit.Text = "Value Units/MSU"
                FraMSG.Visible = False
                fraENG.Visible = False
                fraUser.Visible = False
                ' This must stay the last step of each case, because the carry-over branches above
                ' read gsCurrentPriceType as the type being switched away from.
                gsCurrentPriceType = "MSU"
            Case "MSG"
                ' The copy is text for text, with no unit conversion. Coming from ENG with "12" in
                ' txtENGtoVU_ENG, txtMSGtoVU_MSG also becomes "12", and the handlers below
                ' recompute from 12 in the MSG frame. Choosing MSG while MSG is current copies
                ' nothing, as in the MSU case.
                If gsCurrentPriceType = "MSU" Then

                    txtMSGtoVU_MSG.Text = txtMSUtoVU_MSU.Text
                    txtVUtoMSG_VU.Text = txtVUtoMSU_VU.Text
                    txtVUandMSGtoMSG_VUinput.Text = txtVUandMSUtoMSU_VUinput.Text
                    txtVUandMSGtoMSG_MSGinput.Text = txtVUandMSUtoMSU_MSUinput.Text
                    txtMSGandMSGtoVU_MSGInput1.Text = txtMSUandMSUtoVU_MSUInput1.Text
                    txtMSGandMSGtoVU_MSGInput2.Text = txtMSUandMSUtoVU_MSUInput2.Text
                    txtMSGInputToVUandMSG.Text = txtMSUInputToVUandMSU.Text
                    txtVUInputToVUandMSG.Text = txtVUInputToVUandMSU.Text
                ElseIf gsCurrentPriceType = "ENG" Then
                    txtMSGtoVU_MSG.Text = txtENGtoVU_ENG.Text
                    txtVUtoMSG_VU.Text = txtVUtoENG_VU.Text
                    txtVUandMSGtoMSG_VUinput.Text = txtVUandENGtoENG_VUinput.Text
                    txtVUandMSGtoMSG_MSGinput.Text = txtVUandENGtoENG_ENGinput.Text
                    txtMSGandMSGtoVU_MSGInput1.Text = txtENGandENGtoVU_ENGInput1.Text
                    txtMSGandMSGtoVU_MSGInput2.Text = txtENGandENGtoVU_ENGInput2.Text
                    txtMSGInputToVUandMSG.Text = txtENGInputToVUandENG.Text
                    txtVUInputToVUandMSG.Text = txtVUInputToVUandENG.Text
                ElseIf gsCurrentPriceType = "USR" Then
                    txtMSGtoVU_MSG.Text = txtUSRtoVU_USR.Text
                    txtVUtoMSG_VU.Text = txtVUtoUSR_VU.Text
                    txtVUandMSGtoMSG_VUinput.Text = txtVUandUSRtoUSR_VUinput.Text
                    txtVUandMSGtoMSG_MSGinput.Text = txtVUandUSRtoUSR_USRinput.Text
                    txtMSGandMSGtoVU_MSGInput1.Text = txtUSRandUSRtoVU_USRInput1.Text
                    txtMSGandMSGtoVU_MSGInput2.Text = txtUSRandUSRtoVU_USRInput2.Text
                    txtMSGInputToVUandMSG.Text = txtUSRInputToVUandUSR.Text
                    txtVUInputToVUandMSG.Text = txtVUInputToVUandUSR.Text
                End If
                ' Apart from the unit name, this note matches the MSU one, with rounding up toward
                ' Value Units and rounding down away from them.
                lblDirections.Text = "NOTE:   When converting MSGs to Value Units, fractional results are rounded up.  When converting Value Units to MSGs, fractional results are rounded down.  Due to these rounding effects, multiple numbers of MSGs could be converted to the same number of Value Units."
                FraMSG.Left = 0
                FraMSG.Top = 40
                ' As in the MSU case, these calls recompute all of the MSG frame's results from
                ' the text now in its boxes, including when nothing was assigned above.
                txtMSGtoVU_MSG_TextChanged(txtMSGtoVU_MSG, New System.EventArgs())
                txtVUtoMSG_VU_TextChanged(txtVUtoMSG_VU, New System.EventArgs())
                txtVUandMSGtoMSG_VUinput_TextChanged(txtVUandMSGtoMSG_VUinput, New System.EventArgs())
                txtVUandMSGtoMSG_MSGinput_TextChanged(txtVUandMSGtoMSG_MSGinput, New System.EventArgs())
                txtMSGandMSGtoVU_MSGInput1_TextChanged(txtMSGandMSGtoVU_MSGInput1, New System.EventArgs())
                txtMSGandMSGtoVU_MSGInput2_TextChanged(txtMSGandMSGtoVU_MSGInput2, New System.EventArgs())
                txtMSGInputToVUandMSG_TextChanged(txtMSGInputToVUandMSG, New System.EventArgs())
                txtVUInputToVUandMSG_TextChanged(txtVUInputToVUandMSG, New System.EventArgs())


                FraMSG.Visible = True

                ' This heading label shows the unit of whichever frame is visible, here "MSGs",
                ' although the control is named lblMSU.
                lblMSU.Text = "MSGs"
                lblValueUnit.Text = "Value Units/MSG"
                fraMSU.Visible = False
                fraENG.Visible = False
                fraUser.Visible = False
                gsCurrentPriceType = "MSG"
            Case "USR"
                ' The branches here test MSU, ENG and then MSG, a different order from the other
                ' cases. gsCurrentPriceType can equal only one of them, so the order does not
                ' change the outcome.
                If gsCurrentPriceType = "MSU" Then

                    txtUSRtoVU_USR.Text = txtMSUtoVU_MSU.Text
                    txtVUtoUSR_VU.Text = txtVUtoMSU_VU.Text
                    txtVUandUSRtoUSR_VUinput.Text = txtVUandMSUtoMSU_VUinput.Text
                    txtVUandUSRtoUSR_USRinput.Text = txtVUandMSUtoMSU_MSUinput.Text
                    txtUSRandUSRtoVU_USRInput1.Text = txtMSUandMSUtoVU_MSUInput1.Text
                    txtUSRandUSRtoVU_USRInput2.Text = txtMSUandMSUtoVU_MSUInput2.Text
                    txtUSRInputToVUandUSR.Text = txtMSUInputToVUandMSU.Text
                    txtVUInputToVUandUSR.Text = txtVUInputToVUandMSU.Text

                ElseIf gsCurrentPriceType = "ENG" Then
                    txtUSRtoVU_USR.Text = txtENGtoVU_ENG.Text
                    txtVUtoUSR_VU.Text = txtVUtoENG_VU.Text
                    txtVUandUSRtoUSR_VUinput.Text = txtVUandENGtoENG_VUinput.Text
                    txtVUandUSRtoUSR_USRinput.Text = txtVUandENGtoENG_ENGinput.Text
                    txtUSRandUSRtoVU_USRInput1.Text = txtENGandENGtoVU_ENGInput1.Text
                    txtUSRandUSRtoVU_USRInput2.Text = txtENGandENGtoVU_ENGInput2.Text
                    txtUSRInputToVUandUSR.Text = txtENGInputToVUandENG.Text
                    txtVUInputToVUandUSR.Text = txtVUInputToVUandENG.Text
                ElseIf gsCurrentPriceType = "MSG" Then
                    txtUSRtoVU_USR.Text = txtMSGtoVU_MSG.Text
                    txtVUtoUSR_VU.Text = txtVUtoMSG_VU.Text
                    txtVUandUSRtoUSR_VUinput.Text = txtVUandMSGtoMSG_VUinput.Text
                    txtVUandUSRtoUSR_USRinput.Text = txtVUandMSGtoMSG_MSGinput.Text
                    txtUSRandUSRtoVU_USRInput1.Text = txtMSGandMSGtoVU_MSGInput1.Text
                    txtUSRandUSRtoVU_USRInput2.Text = txtMSGandMSGtoVU_MSGInput2.Text
                    txtUSRInputToVUandUSR.Text = txtMSGInputToVUandMSG.Text
                    txtVUInputToVUandUSR.Text = txtVUInputToVUandMSG.Text
                End If
                ' USR gets the same two-direction rounding note as MSU and MSG, with only the unit
                ' name changed.
                lblDirections.Text = "NOTE:   When converting USRs to Value Units, fractional results are rounded up.  When converting Value Units to USRs, fractional results are rounded down.  Due to these rounding effects, multiple numbers of USRs could be converted to the same number of Value Units."
                fraUser.Left = 0
                fraUser.Top = 40
                ' Each of the USR frame's eight handlers is called once, in the same order as its
                ' boxes in the integerCheck block above, so every USR result is computed from the
                ' text just carried over.
                txtUSRtoVU_USR_TextChanged(txtUSRtoVU_USR, New System.EventArgs())
                txtVUtoUSR_VU_TextChanged(txtVUtoUSR_VU, New System.EventArgs())
                txtVUandUSRtoUSR_VUinput_TextChanged(txtVUandUSRtoUSR_VUinput, New System.EventArgs())
                txtVUandUSRtoUSR_USRinput_TextChanged(txtVUandUSRtoUSR_USRinput, New System.EventArgs())
                txtUSRandUSRtoVU_USRInput1_TextChanged(txtUSRandUSRtoVU_USRInput1, New System.EventArgs())
                txtUSRandUSRtoVU_USRInput2_TextChanged(txtUSRandUSRtoVU_USRInput2, New System.EventArgs())
                txtUSRInputToVUandUSR_TextChanged(txtUSRInputToVUandUSR, New System.EventArgs())
                txtVUInputToVUandUSR_TextChanged(txtVUInputToVUandUSR, New System.EventArgs())

                ' Shown only after recalculation, matching the other cases.
                fraUser.Visible = True

                lblMSU.Text = "USRs"
                lblValueUnit.Text = "Value Units/USR"
                fraMSU.Visible = False
                fraENG.Visible = False
                FraMSG.Visible = False
                gsCurrentPriceType = "USR"
            Case "ENG"
                ' ENG takes values from MSU, MSG or USR. When ENG was already current, its own
                ' boxes are left as they are before the handlers rerun.
                If gsCurrentPriceType = "MSU" Then
                    txtENGtoVU_ENG.Text = txtMSUtoVU_MSU.Text
                    txtVUtoENG_VU.Text = txtVUtoMSU_VU.Text
                    txtVUandENGtoENG_VUinput.Text = txtVUandMSUtoMSU_VUinput.Text
                    txtVUandENGtoENG_ENGinput.Text = txtVUandMSUtoMSU_MSUinput.Text
                    txtENGandENGtoVU_ENGInput1.Text = txtMSUandMSUtoVU_MSUInput1.Text
                    txtENGandENGtoVU_ENGInput2.Text = txtMSUandMSUtoVU_MSUInput2.Text
                    txtENGInputToVUandENG.Text = txtMSUInputToVUandMSU.Text
                    txtVUInputToVUandENG.Text = txtVUInputToVUandMSU.Text
                ElseIf gsCurrentPriceType = "MSG" Then
                    txtENGtoVU_ENG.Text = txtMSGtoVU_MSG.Text
                    txtVUtoENG_VU.Text = txtVUtoMSG_VU.Text
                    txtVUandENGtoENG_VUinput.Text = txtVUandMSGtoMSG_VUinput.Text
                    txtVUandENGtoENG_ENGinput.Text = txtVUandMSGtoMSG_MSGinput.Text
                    txtENGandENGtoVU_ENGInput1.Text = txtMSGandMSGtoVU_MSGInput1.Text
                    txtENGandENGtoVU_ENGInput2.Text = txtMSGandMSGtoVU_MSGInput2.Text
                    txtENGInputToVUandENG.Text = txtMSGInputToVUandMSG.Text
                    txtVUInputToVUandENG.Text = txtVUInputToVUandMSG.Text
                ElseIf gsCurrentPriceType = "USR" Then
                    txtENGtoVU_ENG.Text = txtUSRtoVU_USR.Text
                    txtVUtoENG_VU.Text = txtVUtoUSR_VU.Text
                    txtVUandENGtoENG_VUinput.Text = txtVUandUSRtoUSR_VUinput.Text
                    txtVUandENGtoENG_ENGinput.Text = txtVUandUSRtoUSR_USRinput.Text
                    txtENGandENGtoVU_ENGInput1.Text = txtUSRandUSRtoVU_USRInput1.Text
                    txtENGandENGtoVU_ENGInput2.Text = txtUSRandUSRtoVU_USRInput2.Text
                    txtENGInputToVUandENG.Text = txtUSRInputToVUandUSR.Text
                    txtVUInputToVUandENG.Text = txtVUInputToVUandUSR.Text
                End If
                ' Unlike the other three notes, this one names only the Value Units to ENGs
                ' direction and its rounding down. It says nothing about converting ENGs to Value
                ' Units.
                lblDirections.Text = "NOTE:   When converting Value Units to ENGs, fractional results are rounded down.  Due to this rounding effect, multiple numbers of Value Units could be converted to the same number of ENGs."
                fraENG.Left = 0
                fraENG.Top = 40
                ' This is the same recalculation step as in the other cases, applied to the ENG
                ' frame's eight input boxes after the carry-over.
                txtENGtoVU_ENG_TextChanged(txtENGtoVU_ENG, New System.EventArgs())
                txtVUtoENG_VU_TextChanged(txtVUtoENG_VU, New System.EventArgs())
                txtVUandENGtoENG_VUinput_TextChanged(txtVUandENGtoENG_VUinput, New System.EventArgs())
                txtVUandENGtoENG_ENGinput_TextChanged(txtVUandENGtoENG_ENGinput, New System.EventArgs())
                txtENGandENGtoVU_ENGInput1_TextChanged(txtENGandENGtoVU_ENGInput1, New System.EventArgs())
                txtENGandENGtoVU_ENGInput2_TextChanged(txtENGandENGtoVU_ENGInput2, New System.EventArgs())
                txtENGInputToVUandENG_TextChanged(txtENGInputToVUandENG, New System.EventArgs())
                txtVUInputToVUandENG_TextChanged(txtVUInputToVUandENG, New System.EventArgs())

                ' The ENG frame becomes visible only now, once its results are filled in.
                fraENG.Visible = True

                lblMSU.Text = "ENGs"
                lblValueUnit.Text = "Value Units/ENG"
                FraMSG.Visible = False
                fraMSU.Visible = False
                fraUser.Visible = False
                ' Recording "ENG" last means the next call to SetValues copies out of the ENG
                ' boxes.
                gsCurrentPriceType = "ENG"
        End Select
    End Sub

End Class
