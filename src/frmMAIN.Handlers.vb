' Turns the state of rune and item-type check boxes into a text listing in txtDISPLAY. Every rune
' box routes its CheckedChanged event to calc(). calc() clears the display and, for each rune
' combination whose boxes are all ticked, calls one appending method; that method adds its block
' only if its own item box is ticked. The group boxes and several item boxes set other boxes'
' Checked, and each real change raises that box's own handler, so one click can run calc() many
' times and only the last run's text remains. chk_RUNEWORDALL skips the rune tests and lists every
' block gated only by item boxes.
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the form at once, with no prompt, and keeps none of the check box state.
    ''' </summary>
    Private Sub but_CLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_CLOSE.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each rune box handler only reruns calc(), which reads every box afresh. The result therefore
    ''' never depends on which box changed, or on the order in which boxes were ticked.
    ''' </summary>
    Private Sub chk_EL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_EL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_RAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_RAL.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' TIR is tested in fourteen of calc()'s combinations (leaf, nadir, steel, strength, wealth,
    ''' honor, silenceikeeeelyou, beast, crescentmoon, prudence, edge, grief, harmony and insight),
    ''' so toggling it can add or remove many blocks at once.
    ''' </summary>
    Private Sub chk_TIR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_TIR.CheckedChanged
        calc()
    End Sub

    Private Sub chk_ELD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ELD.CheckedChanged
        calc()
    End Sub

    Private Sub chk_NEF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_NEF.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' ETH appears in twelve of calc()'s tests, from Rhyme and stealth through grief and obedience.
    ''' No test uses a single rune, so ticking ETH alone lists nothing.
    ''' </summary>
    Private Sub chk_ETH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ETH.CheckedChanged
        calc()
    End Sub

    Private Sub chk_ITH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ITH.CheckedChanged
        calc()
    End Sub

    Private Sub chk_TAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_TAL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_ORT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ORT.CheckedChanged
        calc()
    End Sub

    Private Sub chk_THUL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_THUL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_AMN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_AMN.CheckedChanged
        calc()
    End Sub

    Private Sub chk_SOL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_SOL.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' SHAEL is tested in nine combinations: Rhyme, melody, crescentmoon, duress, stone, ice, oath,
    ''' peace and treach. Each of these needs at least one partner rune as well.
    ''' </summary>
    Private Sub chk_SHAEL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_SHAEL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_DOL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_DOL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_HEL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_HEL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_IO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_IO.CheckedChanged
        calc()
    End Sub

    Private Sub chk_LUM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_LUM.CheckedChanged
        calc()
    End Sub

    Private Sub chk_ZOD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ZOD.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Besides a direct click, this runs when chk_all3 writes CHAM, one of the eleven boxes that
    ''' group handler sets.
    ''' </summary>
    Private Sub chk_CHAM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_CHAM.CheckedChanged
        calc()
    End Sub

    Private Sub chk_JAH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_JAH.CheckedChanged
        calc()
    End Sub

    Private Sub chk_BER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_BER.CheckedChanged
        calc()
    End Sub

    Private Sub chk_SUR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_SUR.CheckedChanged
        calc()
    End Sub

    Private Sub chk_LO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_LO.CheckedChanged
        calc()
    End Sub

    Private Sub chk_OHM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_OHM.CheckedChanged
        calc()
    End Sub

    Private Sub chk_VEX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_VEX.CheckedChanged
        calc()
    End Sub

    Private Sub chk_GUL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_GUL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_IST_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_IST.CheckedChanged
        calc()
    End Sub

    Private Sub chk_MAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_MAL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_UM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_UM.CheckedChanged
        calc()
    End Sub

    Private Sub chk_PUL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_PUL.CheckedChanged
        calc()
    End Sub

    Private Sub chk_LEM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_LEM.CheckedChanged
        calc()
    End Sub

    Private Sub chk_FAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_FAL.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' KO is also written by chk_All2, so that group toggle reaches calc() through this handler.
    ''' </summary>
    Private Sub chk_KO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_KO.CheckedChanged
        calc()

    End Sub

    ''' <summary>
    ''' Sets or clears the first eleven rune boxes together. The branch is picked by comparing this
    ''' box with the form's Enabled flag, so while the form is enabled, checking selects all eleven
    ''' and unchecking clears them. calc() is not called here. Each box whose value actually changes
    ''' raises its own CheckedChanged and reruns calc(), so up to eleven runs happen. Boxes already
    ''' in the target state raise nothing.
    ''' </summary>
    Private Sub chk_COL1ALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_COL1ALL.CheckedChanged
        If chk_COL1ALL.Checked = Me.Enabled Then
            chk_EL.Checked = True
            chk_ELD.Checked = True
            chk_TIR.Checked = True
            chk_NEF.Checked = True
            chk_ETH.Checked = True
            chk_ITH.Checked = True
            chk_TAL.Checked = True
            chk_RAL.Checked = True
            chk_ORT.Checked = True
            chk_THUL.Checked = True
            chk_AMN.Checked = True
        Else
            ' After the last of these clears, the final calc() run can still list combinations
            ' built only from the other two groups. For example, DOL with IO still passes the test
            ' for white().
            chk_EL.Checked = False
            chk_ELD.Checked = False
            chk_TIR.Checked = False
            chk_NEF.Checked = False
            chk_ETH.Checked = False
            chk_ITH.Checked = False
            chk_TAL.Checked = False
            chk_RAL.Checked = False
            chk_ORT.Checked = False
            chk_THUL.Checked = False
            chk_AMN.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Item boxes feed no rune test in calc(). Rerunning it lets each called method re-read its own
    ''' item box.
    ''' </summary>
    Private Sub chk_Helms_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Helms.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Drives chk_SM to the same value. If that changes chk_SM, its handler runs calc() first and
    ''' this method then runs calc() again, so one click costs two rebuilds. If chk_SM already
    ''' matched, only the final call runs.
    ''' </summary>
    Private Sub chk_STAVE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_STAVE.CheckedChanged
        If chk_STAVE.Checked = True Then
            chk_SM.Checked = True
        Else
            chk_SM.Checked = False
        End If
        calc()
    End Sub

    Private Sub chk_Shields_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Shields.CheckedChanged
        calc()
    End Sub

   
    ''' <summary>
    ''' Second group of eleven runes. As with the first group, the eleven rune boxes trigger calc()
    ''' through their own handlers.
    ''' </summary>
    Private Sub chk_All2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_All2.CheckedChanged
        ' Each assignment raises the rune box's event only when the value changes. Checking this
        ' box with SOL already ticked therefore gives ten calc() runs, not eleven.
        If chk_All2.Checked = True Then
            chk_SOL.Checked = True
            chk_SHAEL.Checked = True
            chk_DOL.Checked = True
            chk_HEL.Checked = True
            chk_IO.Checked = True
            chk_LUM.Checked = True
            chk_KO.Checked = True
            chk_FAL.Checked = True
            chk_LEM.Checked = True
            chk_PUL.Checked = True
            chk_UM.Checked = True
        Else
            chk_SOL.Checked = False
            chk_SHAEL.Checked = False
            chk_DOL.Checked = False
            chk_HEL.Checked = False
            chk_IO.Checked = False
            chk_LUM.Checked = False
            chk_KO.Checked = False
            chk_FAL.Checked = False
            chk_LEM.Checked = False
            chk_PUL.Checked = False
            chk_UM.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' chk_SAM is also written by chk_swords, so this handler runs inside that cascade before
    ''' chk_swords makes its own calc() call.
    ''' </summary>
    Private Sub chk_SAM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_SAM.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' chk_Armour is the box that treach(), rain() and principle() test. Toggling it adds or
    ''' removes their blocks whenever their runes are ticked.
    ''' </summary>
    Private Sub chk_Armour_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Armour.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Set by chk_SCEPTERS, chk_swords and chk_RUNEWORDALL as well as by a direct click.
    ''' </summary>
    Private Sub chk_MELEE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_MELEE.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Mirrors this box into chk_WEAPONS. When that box flips, its handler runs calc() before the
    ''' call at the end. Unchecking MISSILE also unchecks WEAPONS, even if chk_swords or
    ''' chk_SCEPTERS had set it.
    ''' </summary>
    Private Sub chk_MISSILE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_MISSILE.CheckedChanged
        If chk_MISSILE.Checked = True Then
            chk_WEAPONS.Checked = True
        Else
            chk_WEAPONS.Checked = False
        End If

        calc()
    End Sub

    Private Sub chk_WANDS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_WANDS.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Third group: sets or clears the eleven remaining rune boxes. As with the other group
    ''' toggles, calc() is reached only through the handlers of boxes whose value changes.
    ''' </summary>
    Private Sub chk_all3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_all3.CheckedChanged
        If chk_all3.Checked = True Then
            chk_MAL.Checked = True
            chk_IST.Checked = True
            chk_GUL.Checked = True
            chk_VEX.Checked = True
            chk_OHM.Checked = True
            chk_LO.Checked = True
            chk_SUR.Checked = True
            chk_BER.Checked = True
            chk_JAH.Checked = True
            chk_CHAM.Checked = True
            chk_ZOD.Checked = True
        Else
            chk_MAL.Checked = False
            chk_IST.Checked = False
            chk_GUL.Checked = False
            chk_VEX.Checked = False
            chk_OHM.Checked = False
            chk_LO.Checked = False
            chk_SUR.Checked = False
            chk_BER.Checked = False
            chk_JAH.Checked = False
            chk_CHAM.Checked = False
            chk_ZOD.Checked = False
        End If
    End Sub

    Private Sub chk_CHM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_CHM.CheckedChanged
        calc()
    End Sub

    Private Sub chk_SAS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_SAS.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' chk_WEAPONS is written by chk_MISSILE, chk_SCEPTERS, chk_swords and chk_RUNEWORDALL.
    ''' Whichever of them ran last decides its state.
    ''' </summary>
    Private Sub chk_WEAPONS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_WEAPONS.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Cascades into four item boxes, each of which has a handler here that reruns calc() when it
    ''' changes. The final calc() follows. Starting with all four unchecked, one click rebuilds the
    ''' text five times.
    ''' </summary>
    Private Sub chk_SCEPTERS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_SCEPTERS.CheckedChanged
        If chk_SCEPTERS.Checked = True Then
            chk_ASH.Checked = True
            chk_SAS.Checked = True
            chk_WEAPONS.Checked = True
            chk_MELEE.Checked = True
        Else
            ' Unchecking clears these four even when chk_swords or chk_MISSILE had set some of
            ' them.
            chk_ASH.Checked = False
            chk_SAS.Checked = False
            chk_WEAPONS.Checked = False
            chk_MELEE.Checked = False

        End If
        calc()
    End Sub

    ''' <summary>
    ''' Toggles every item box, then lists runeword blocks without testing any rune box. Checking
    ''' asks for confirmation first. The item box cascades run calc() several times along the way,
    ''' but the clear below discards all of that text.
    ''' </summary>
    Private Sub chk_RUNEWORDALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_RUNEWORDALL.CheckedChanged
        If chk_RUNEWORDALL.Checked = True Then
            ' MsgBox blocks until answered. Any answer other than No continues to the Else branch.
            If MsgBox("All Runewords takes a few moments to calculate. Are you Sure you want to Continue?", MsgBoxStyle.YesNo, "Warning") = MsgBoxResult.No Then
                ' Setting False raises CheckedChanged again immediately. The nested call takes the
                ' outer Else path, clears all item boxes and rebuilds the listing before Exit Sub
                ' returns from this outer call.
                chk_RUNEWORDALL.Checked = False
                Exit Sub
            Else


                ' chk_swords goes first, and its handler already sets chk_SAM, chk_SAS, chk_ASP,
                ' chk_MELEE, chk_WEAPONS and chk_SA. The later assignments to those boxes change
                ' nothing and raise no event. chk_STAVE likewise sets chk_SM.
                chk_swords.Checked = True
                chk_Armour.Checked = True
                chk_Helms.Checked = True
                chk_Shields.Checked = True
                chk_STAVE.Checked = True
                chk_SAM.Checked = True
                chk_MELEE.Checked = True
                chk_MISSILE.Checked = True
                chk_WANDS.Checked = True
                chk_CHM.Checked = True
                chk_SAS.Checked = True
                chk_WEAPONS.Checked = True
                chk_SCEPTERS.Checked = True
                chk_ASH.Checked = True
                chk_ASP.Checked = True
                chk_CLAWS.Checked = True
                chk_aph.Checked = True
                chk_AH.Checked = True
                chk_SA.Checked = True
            End If
        Else
            ' Clears the same nineteen boxes that the checked path sets. The boxes' own handlers
            ' still run calc() as they change.
            chk_swords.Checked = False
            chk_Armour.Checked = False
            chk_Helms.Checked = False
            chk_Shields.Checked = False
            chk_STAVE.Checked = False
            chk_SAM.Checked = False
            chk_MELEE.Checked = False
            chk_MISSILE.Checked = False
            chk_WANDS.Checked = False
            chk_CHM.Checked = False
            chk_SAS.Checked = False
            chk_WEAPONS.Checked = False
            chk_SCEPTERS.Checked = False
            chk_ASH.Checked = False
            chk_ASP.Checked = False
            chk_CLAWS.Checked = False
            chk_aph.Checked = False
            chk_AH.Checked = False
            chk_SA.Checked = False

        End If

        ' The text that the last calc() run left is cleared first, or the runewords it listed would
        ' show twice. No rune box is tested here, only each method's own item box. Each &=
        ' rebuilds the whole control text, so the cost grows with the length already shown.
        txtDISPLAY.Text = ""
        ' The methods are called in the reverse of calc()'s order, so treach() leads this listing
        ' and leaf() ends it. After the Else path has cleared all item boxes, treach(), rain() and
        ' principle() add nothing.
        treach()
        rain()
        principle()
        peace()
        myth()
        enlightenment()
        bone()
        voiceofreason()
        spirit()
        rift()
        pride()
        phoenix()
        obedience()
        oath()
        lawbringer()
        lastwish()
        insight()
        infinity()
        wrath()
        ice()
        harmony()
        grief()
        fortitude()
        faith()
        edge()
        dream()
        dragon()
        death()
        brand()
        wind()
        stone()
        splendor()
        sanctuary()
        prudence()
        passion()
        kingslayer()
        heartoftheoak()
        handofjustice()
        gloom()
        famine()
        exile()
        eternity()
        enigma()
        duress()
        doom()
        delirium()
        crescentmoon()
        chaos()
        coh()
        cta()
        botd()
        bramble()
        beast()
        silenceikeeeelyou()
        honor()
        memory()
        holythunder()
        wealth()
        venom()
        radiance()
        melody()
        malice()
        lionheart()
        kingsgrace()
        fury()
        black()
        ancientspledge()
        zephyr()
        white()
        strength()
        steel()
        stealth()
        smoke()
        Rhyme()
        nadir()
        Lore()
        leaf()
    End Sub

    Private Sub chk_ASH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ASH.CheckedChanged
        calc()
    End Sub

    Private Sub chk_aph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_aph.CheckedChanged
        calc()
    End Sub

    Private Sub chk_CLAWS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_CLAWS.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Shows frm_cube through the My.Forms default instance, so while that form is open, repeated
    ''' clicks bring up the same form object rather than a new one.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        My.Forms.frm_cube.Show()
       
    End Sub

    ''' <summary>
    ''' Cascades into six item boxes. Those whose handlers call calc() rerun it as they change, and
    ''' a final calc() follows. Unchecking clears chk_WEAPONS and chk_MELEE even if chk_SCEPTERS or
    ''' chk_MISSILE had set them.
    ''' </summary>
    Private Sub chk_swords_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_swords.CheckedChanged
        If chk_swords.Checked = True Then
            chk_SAM.Checked = True
            chk_SAS.Checked = True
            chk_ASP.Checked = True
            chk_MELEE.Checked = True
            chk_WEAPONS.Checked = True
            chk_SA.Checked = True
        Else
            chk_WEAPONS.Checked = False
            chk_SAM.Checked = False
            chk_SAS.Checked = False
            chk_ASP.Checked = False
            chk_MELEE.Checked = False
            chk_SA.Checked = False

        End If
        calc()
    End Sub

    Private Sub chk_AH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_AH.CheckedChanged
        calc()
    End Sub

    Private Sub chk_SM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_SM.CheckedChanged
        calc()
    End Sub

    ''' <summary>
    ''' Rebuilds the listing from the current rune boxes. The tests are independent and run in this
    ''' fixed order, which is also the order in which blocks appear. Example: with only RAL, TIR,
    ''' TAL and SOL ticked, leaf() and then insight() are called and no other test passes. Whether
    ''' either adds text depends on its own item box.
    ''' </summary>
    Private Sub calc()
        ' Without this clear, text from the previous run, or from the chk_RUNEWORDALL listing,
        ' would stay above the new blocks.
        txtDISPLAY.Text = ""
        ' And evaluates both sides with no short-circuit. With Boolean operands the result is the
        ' same as AndAlso.
        If chk_RAL.Checked = True And chk_TIR.Checked = True Then
            leaf()
        End If

        If chk_ORT.Checked = True And chk_SOL.Checked = True Then
            Lore()
        End If

        If chk_NEF.Checked = True And chk_TIR.Checked = True Then
            nadir()
        End If

        If chk_SHAEL.Checked = True And chk_ETH.Checked = True Then
            Rhyme()
        End If

        If chk_NEF.Checked = True And chk_LUM.Checked = True Then
            smoke()
        End If

        If chk_TAL.Checked = True And chk_ETH.Checked = True Then
            stealth()
        End If

        If chk_TIR.Checked = True And chk_EL.Checked = True Then
            steel()
        End If

        If chk_AMN.Checked = True And chk_TIR.Checked = True Then
            strength()
        End If

        If chk_DOL.Checked = True And chk_IO.Checked = True Then
            white()
        End If

        If chk_ORT.Checked = True And chk_ETH.Checked = True Then
            zephyr()
        End If

        If chk_RAL.Checked = True And chk_ORT.Checked = True And chk_TAL.Checked = True Then
            ancientspledge()
        End If

        If chk_THUL.Checked = True And chk_IO.Checked = True And chk_NEF.Checked = True Then
            black()
        End If


        If chk_JAH.Checked = True And chk_GUL.Checked = True And chk_ETH.Checked = True Then
            fury()
        End If

        If chk_AMN.Checked = True And chk_RAL.Checked = True And chk_THUL.Checked = True Then
            kingsgrace()
        End If

        If chk_HEL.Checked = True And chk_LUM.Checked = True And chk_FAL.Checked = True Then
            lionheart()
        End If

        If chk_ITH.Checked = True And chk_EL.Checked = True And chk_ETH.Checked = True Then
            malice()
        End If

        If chk_SHAEL.Checked = True And chk_KO.Checked = True And chk_NEF.Checked = True Then
            melody()
        End If

        If chk_NEF.Checked = True And chk_SOL.Checked = True And chk_ITH.Checked = True Then
            radiance()
        End If

        If chk_TAL.Checked = True And chk_DOL.Checked = True And chk_MAL.Checked = True Then
            venom()
        End If

        If chk_LEM.Checked = True And chk_KO.Checked = True And chk_TIR.Checked = True Then
            wealth()
        End If

        ' holythunder's runes contain those of stealth (TAL, ETH), zephyr (ORT, ETH) and
        ' ancientspledge (RAL, ORT, TAL). Ticking just ETH, RAL, ORT and TAL calls stealth(),
        ' zephyr(), ancientspledge() and holythunder(), in that order.
        If chk_ETH.Checked = True And chk_RAL.Checked = True And chk_ORT.Checked = True And chk_TAL.Checked = True Then
            holythunder()
        End If

        If chk_LUM.Checked = True And chk_IO.Checked = True And chk_SOL.Checked = True And chk_ETH.Checked = True Then
            memory()
        End If

        If chk_AMN.Checked = True And chk_EL.Checked = True And chk_ITH.Checked = True And chk_TIR.Checked = True And chk_SOL.Checked = True Then
            honor()
        End If

        ' Six boxes must all be ticked. This test and botd()'s are the two six-rune tests in
        ' calc().
        If chk_DOL.Checked = True And chk_ELD.Checked = True And chk_HEL.Checked = True And chk_IST.Checked = True And chk_TIR.Checked = True And chk_VEX.Checked = True Then
            silenceikeeeelyou()
        End If

        If chk_BER.Checked = True And chk_TIR.Checked = True And chk_UM.Checked = True And chk_MAL.Checked = True And chk_LUM.Checked = True Then
            beast()
        End If

        If chk_RAL.Checked = True And chk_OHM.Checked = True And chk_SUR.Checked = True And chk_ETH.Checked = True Then
            bramble()
        End If

        If chk_VEX.Checked = True And chk_HEL.Checked = True And chk_EL.Checked = True And chk_ELD.Checked = True And chk_ZOD.Checked = True And chk_ETH.Checked = True Then
            botd()
        End If

        If chk_AMN.Checked = True And chk_RAL.Checked = True And chk_MAL.Checked = True And chk_IST.Checked = True And chk_OHM.Checked = True Then
            cta()
        End If

        If chk_DOL.Checked = True And chk_UM.Checked = True And chk_BER.Checked = True And chk_IST.Checked = True Then
            coh()
        End If

        If chk_FAL.Checked = True And chk_OHM.Checked = True And chk_UM.Checked = True Then
            chaos()
        End If

        If chk_SHAEL.Checked = True And chk_UM.Checked = True And chk_TIR.Checked = True Then
            crescentmoon()
        End If

        If chk_LEM.Checked = True And chk_IST.Checked = True And chk_IO.Checked = True Then
            delirium()
        End If

        If chk_HEL.Checked = True And chk_OHM.Checked = True And chk_UM.Checked = True And chk_LO.Checked = True And chk_CHAM.Checked = True Then
            doom()
        End If

        If chk_SHAEL.Checked = True And chk_UM.Checked = True And chk_THUL.Checked = True Then
            duress()
        End If

        If chk_JAH.Checked = True And chk_ITH.Checked = True And chk_BER.Checked = True Then
            enigma()
        End If

        If chk_AMN.Checked = True And chk_BER.Checked = True And chk_IST.Checked = True And chk_SOL.Checked = True And chk_SUR.Checked = True Then
            eternity()
        End If

        If chk_VEX.Checked = True And chk_OHM.Checked = True And chk_IST.Checked = True And chk_DOL.Checked = True Then
            exile()
        End If

        If chk_FAL.Checked = True And chk_OHM.Checked = True And chk_ORT.Checked = True And chk_JAH.Checked = True Then
            famine()
        End If

        If chk_FAL.Checked = True And chk_UM.Checked = True And chk_PUL.Checked = True Then
            gloom()
        End If

        If chk_SUR.Checked = True And chk_CHAM.Checked = True And chk_AMN.Checked = True And chk_LO.Checked = True Then
            handofjustice()
        End If

        If chk_KO.Checked = True And chk_VEX.Checked = True And chk_PUL.Checked = True And chk_THUL.Checked = True Then
            heartoftheoak()
        End If

        If chk_MAL.Checked = True And chk_UM.Checked = True And chk_GUL.Checked = True And chk_FAL.Checked = True Then
            kingslayer()
        End If

        If chk_DOL.Checked = True And chk_ORT.Checked = True And chk_ELD.Checked = True And chk_LEM.Checked = True Then
            passion()
        End If

        ' MAL with TIR is also part of grief's test (ETH, TIR, LO, MAL, RAL). Whenever grief() is
        ' called, prudence() has already been called earlier in the same run.
        If chk_MAL.Checked = True And chk_TIR.Checked = True Then
            prudence()
        End If

        If chk_KO.Checked = True And chk_MAL.Checked = True Then
            sanctuary()
        End If

        ' ETH with LUM is a subset of memory's test (LUM, IO, SOL, ETH). Any set of ticks that
        ' calls memory() also calls splendor() later on.
        If chk_ETH.Checked = True And chk_LUM.Checked = True Then
            splendor()
        End If

        If chk_SHAEL.Checked = True And chk_UM.Checked = True And chk_PUL.Checked = True And chk_LUM.Checked = True Then
            stone()
        End If

        If chk_SUR.Checked = True And chk_EL.Checked = True Then
            wind()
        End If

        If chk_JAH.Checked = True And chk_LO.Checked = True And chk_MAL.Checked = True And chk_GUL.Checked = True Then
            brand()
        End If

        If chk_HEL.Checked = True And chk_EL.Checked = True And chk_VEX.Checked = True And chk_ORT.Checked = True And chk_GUL.Checked = True Then
            death()
        End If

        If chk_SUR.Checked = True And chk_LO.Checked = True And chk_SOL.Checked = True Then
            dragon()
        End If

        If chk_IO.Checked = True And chk_JAH.Checked = True And chk_PUL.Checked = True Then
            dream()
        End If

        If chk_TIR.Checked = True And chk_TAL.Checked = True And chk_AMN.Checked = True Then
            edge()
        End If

        If chk_OHM.Checked = True And chk_JAH.Checked = True And chk_LEM.Checked = True And chk_ELD.Checked = True Then
            faith()
        End If

        If chk_EL.Checked = True And chk_SOL.Checked = True And chk_DOL.Checked = True And chk_LO.Checked = True Then
            fortitude()
        End If

        If chk_ETH.Checked = True And chk_TIR.Checked = True And chk_LO.Checked = True And chk_MAL.Checked = True And chk_RAL.Checked = True Then
            grief()
        End If

        If chk_TIR.Checked = True And chk_ITH.Checked = True And chk_SOL.Checked = True And chk_KO.Checked = True Then
            harmony()
        End If

        If chk_AMN.Checked = True And chk_SHAEL.Checked = True And chk_JAH.Checked = True And chk_LO.Checked = True Then
            ice()
        End If

        If chk_PUL.Checked = True And chk_LUM.Checked = True And chk_BER.Checked = True And chk_MAL.Checked = True Then
            wrath()
        End If

        If chk_BER.Checked = True And chk_MAL.Checked = True And chk_BER.Checked = True And chk_IST.Checked = True Then
            infinity()
        End If

        If chk_RAL.Checked = True And chk_TIR.Checked = True And chk_TAL.Checked = True And chk_SOL.Checked = True Then
            insight()
        End If

        If chk_JAH.Checked = True And chk_MAL.Checked = True And chk_JAH.Checked = True And chk_SUR.Checked = True And chk_BER.Checked = True Then
            lastwish()
        End If

        If chk_AMN.Checked = True And chk_LEM.Checked = True And chk_KO.Checked = True Then
            lawbringer()
        End If

        If chk_SHAEL.Checked = True And chk_PUL.Checked = True And chk_MAL.Checked = True And chk_LUM.Checked = True Then
            oath()
        End If

        If chk_HEL.Checked = True And chk_KO.Checked = True And chk_THUL.Checked = True And chk_ETH.Checked = True And chk_FAL.Checked = True Then
            obedience()
        End If

        If chk_VEX.Checked = True And chk_LO.Checked = True And chk_JAH.Checked = True Then
            phoenix()
        End If

        If chk_CHAM.Checked = True And chk_SUR.Checked = True And chk_IO.Checked = True And chk_LO.Checked = True Then
            pride()
        End If

        If chk_HEL.Checked = True And chk_KO.Checked = True And chk_LEM.Checked = True And chk_GUL.Checked = True Then
            rift()
        End If

        If chk_TAL.Checked = True And chk_THUL.Checked = True And chk_ORT.Checked = True And chk_AMN.Checked = True Then
            spirit()
        End If

        If chk_LEM.Checked = True And chk_KO.Checked = True And chk_EL.Checked = True And chk_ELD.Checked = True Then
            voiceofreason()
        End If

        If chk_SOL.Checked = True And chk_UM.Checked = True Then
            bone()
        End If


        If chk_PUL.Checked = True And chk_RAL.Checked = True And chk_SOL.Checked = True Then
            enlightenment()
        End If


        If chk_HEL.Checked = True And chk_AMN.Checked = True And chk_NEF.Checked = True Then
            myth()
        End If

        If chk_SHAEL.Checked = True And chk_THUL.Checked = True And chk_AMN.Checked = True Then
            peace()
        End If

        If chk_RAL.Checked = True And chk_GUL.Checked = True And chk_ELD.Checked = True Then
            principle()
        End If

        If chk_ORT.Checked = True And chk_MAL.Checked = True And chk_ITH.Checked = True Then
            rain()
        End If

        ' This is the last test, so treach()'s block, when added, always ends calc()'s listing.
        If chk_SHAEL.Checked = True And chk_THUL.Checked = True And chk_LEM.Checked = True Then
            treach()
        End If
      
    End Sub

    ''' <summary>
    ''' Appends the block only when chk_Armour is ticked. The rune check belongs to the caller,
    ''' which is why chk_RUNEWORDALL can list this block with no runes ticked. Nothing here clears
    ''' the display, so the block is added after whatever text is already there.
    ''' </summary>
    Private Sub treach()

        If chk_Armour.Checked = True Then

            ' A blank line comes first and a dashed line closes the block, so consecutive blocks
            ' stay visibly apart in the display.
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.11+*****" & Environment.NewLine
            txtDISPLAY.Text &= "Treachery (Assassin Only)" & Environment.NewLine
            txtDISPLAY.Text &= "[SHAEL][THUL][LEM]" & Environment.NewLine
            txtDISPLAY.Text &= "5% Chance To Cast Level 15 Fade When Struck" & Environment.NewLine
            txtDISPLAY.Text &= "25% Chance To Cast level 15 Venom On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Assassin Skills" & Environment.NewLine
            txtDISPLAY.Text &= "+45% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text &= "+20% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text &= "Cold Resist +30%" & Environment.NewLine
            txtDISPLAY.Text &= "50% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub

    ''' <summary>
    ''' Same shape as treach(): gated only by chk_Armour, and appended after whatever text the
    ''' earlier calls left.
    ''' </summary>
    Private Sub rain()

        If chk_Armour.Checked = True Then

            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.11+*****" & Environment.NewLine
            txtDISPLAY.Text &= "Rain (Druid Only)" & Environment.NewLine
            txtDISPLAY.Text &= "[ORT][MAL][ITH]" & Environment.NewLine
            txtDISPLAY.Text &= "5% Chance To Cast Level 15 Cyclone Armor When Struck" & Environment.NewLine
            txtDISPLAY.Text &= "5% Chance To Cast Level 15 Twister On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Druid Skills" & Environment.NewLine
            txtDISPLAY.Text &= "+100-150 To Mana" & Environment.NewLine
            txtDISPLAY.Text &= "Lightning Resist +30%" & Environment.NewLine
            txtDISPLAY.Text &= "Magic Damage Reduced By 7" & Environment.NewLine
            txtDISPLAY.Text &= "15% Damage Taken Goes to Mana" & Environment.NewLine

            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub

    ''' <summary>
    ''' Shares chk_Armour with treach() and rain(). With that box and all of RAL, GUL, ELD, ORT,
    ''' MAL, ITH, SHAEL, THUL and LEM ticked, calc() ends the listing with principle, then rain,
    ''' then treach.
    ''' </summary>
    Private Sub principle()

        If chk_Armour.Checked = True Then

            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.11+*****" & Environment.NewLine
            txtDISPLAY.Text &= "Principle (Paladin Only)" & Environment.NewLine
            txtDISPLAY.Text &= "[RAL][GUL][ELD]" & Environment.NewLine
            txtDISPLAY.Text &= "100% Chance To Cast Level 5 Holy Bolt On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Paladin Skill Levels" & Environment.NewLine
            txtDISPLAY.Text &= "+50% Damage to Undead" & Environment.NewLine
            txtDISPLAY.Text &= "+100-150 To Life" & Environment.NewLine
            txtDISPLAY.Text &= "15% Slower Stamina Drain" & Environment.NewLine
            txtDISPLAY.Text &= "+5% To Maximum Poison Resist" & Environment.NewLine
            txtDISPLAY.Text &= "Fire Resist +30% " & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub

  
   
End Class
