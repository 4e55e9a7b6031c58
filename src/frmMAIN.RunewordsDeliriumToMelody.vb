' Appends fixed text descriptions of socketed item recipes to the form's txtDISPLAY text box, one
' block per method, each gated by one item-category checkbox on the form. Every method follows the
' same path. It tests its checkbox and, when the box is ticked, appends to txtDISPLAY.Text a blank
' line, a header giving socket count and item type, the item name, a bracketed token list, a set
' of property lines and a dashed separator. The text box is the only shared state and nothing here
' clears it, so output accumulates and the order in which callers invoke these methods is the
' order of blocks on screen. Several methods read the same checkbox, so one tick can add several
' blocks.
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gated by chk_Helms, which radiance also reads, so ticking that one box lets both methods
    ''' append when both are called. When it runs it appends 15 lines: the leading empty line, the
    ''' header, the name, the tokens, ten property lines and the separator.
    ''' </summary>
    Private Sub delirium()
        ' Comparing Checked to True is the same as testing Checked directly. When the box is clear
        ' the method leaves txtDISPLAY untouched, not even adding the separator, so no empty
        ' placeholder appears for a skipped item.
        If chk_Helms.Checked = True Then
            ' Appending a bare NewLine first puts an empty line between this block and whatever
            ' the text box already holds. If the box was empty, the display therefore opens with a
            ' blank line.
            txtDISPLAY.Text += Environment.NewLine
            ' The socket count in the header matches the number of bracketed tokens two lines
            ' down, here 3 and [LEM] [IST] [IO]. Checked block by block, the same match holds for
            ' every method in this file.
            txtDISPLAY.Text += "(3 Socket Helms)" + Environment.NewLine
            txtDISPLAY.Text += "Delirium" + Environment.NewLine
            ' Tokens are literal text in brackets, written out by hand rather than built from any
            ' list or table, so changing a recipe means editing this string.
            txtDISPLAY.Text += "[LEM] [IST] [IO]" + Environment.NewLine
            ' Each += reads the whole current Text, appends one line and assigns the result back.
            ' The control's content therefore grows one line at a time instead of being assembled
            ' in a local string first.
            txtDISPLAY.Text += "1% Chance to Cast Level 50 Delirium When Struck" + Environment.NewLine
            txtDISPLAY.Text += "6% Chance to Cast Level 14 Mind Blast When Struck" + Environment.NewLine
            txtDISPLAY.Text += "14% Chance to Cast Level 13 Terror When Struck" + Environment.NewLine
            txtDISPLAY.Text += "11% Chance To Cast Level 18 Confuse On Striking" + Environment.NewLine
            txtDISPLAY.Text += "+2 To All Skills" + Environment.NewLine
            txtDISPLAY.Text += "+261 Defense" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Vitality" + Environment.NewLine
            txtDISPLAY.Text += "50% Extra Gold From Monsters" + Environment.NewLine
            txtDISPLAY.Text += "25% Better Chance of getting Magic Items" + Environment.NewLine
            txtDISPLAY.Text += "Level 17 Attact (60 Charges)" + Environment.NewLine
            ' The dashed line closes the block. Together with the leading empty line of the next
            ' block, it separates entries when several boxes are ticked.
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Checks chk_ASP, which no other method in this file reads, so that box controls this block
    ''' alone. The header groups three item families under one category.
    ''' </summary>
    Private Sub crescentmoon()
        If chk_ASP.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Axes/Swords/Polearms)" + Environment.NewLine
            txtDISPLAY.Text += "Crescent Moon" + Environment.NewLine
            txtDISPLAY.Text += "[SHAEL] [UM] [TIR]" + Environment.NewLine
            txtDISPLAY.Text += "10% Chance to Cast Level 17 Chain Lightning on Striking" + Environment.NewLine
            txtDISPLAY.Text += "7% Chance to Case Level 13 Static Field On Striking" + Environment.NewLine
            txtDISPLAY.Text += "+20% Increased Atack Speed" + Environment.NewLine
            ' Damage ranges such as 180-220 are plain strings; no value is computed or rolled
            ' here, so changing a figure means editing the text.
            txtDISPLAY.Text += "+180-220% Enhanced Damage" + Environment.NewLine
            txtDISPLAY.Text += "Ignore Target's Defense" + Environment.NewLine
            txtDISPLAY.Text += "-35% To Enemys Lightning Resistance" + Environment.NewLine
            txtDISPLAY.Text += "25% Chance of Open Wounds" + Environment.NewLine
            txtDISPLAY.Text += "+9-11 Magic Absorb" + Environment.NewLine
            txtDISPLAY.Text += "+2 Mana After Each Kill" + Environment.NewLine
            txtDISPLAY.Text += "Level 18 Summon spirit Wolf (18 Charges)" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Gated only by chk_CLAWS, which no other method here reads.
    ''' </summary>
    Private Sub chaos()
        If chk_CLAWS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Claws)" + Environment.NewLine
            txtDISPLAY.Text += "Chaos" + Environment.NewLine
            txtDISPLAY.Text += "[FAL] [OHM] [UM]" + Environment.NewLine
            txtDISPLAY.Text += "9% Chance to cast Level 11 Frozen Orb on striking" + Environment.NewLine
            txtDISPLAY.Text += "11% chance to Case Level 9 Charged Bolt On Striking" + Environment.NewLine
            txtDISPLAY.Text += "+35% Increased Atack Speed" + Environment.NewLine
            txtDISPLAY.Text += "+290-340% Enhanced Damage" + Environment.NewLine
            txtDISPLAY.Text += "Adds 216-471 Magic Damage" + Environment.NewLine
            txtDISPLAY.Text += "25% Chance of Opem Wounds" + Environment.NewLine
            txtDISPLAY.Text += "+1 To Whirlwind" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Strength" + Environment.NewLine
            txtDISPLAY.Text += "+15 Life After Each Demon Kill" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' One of three methods, with bramble and wealth, gated by chk_Armour. coh and bramble both
    ''' print a 4-socket header while wealth prints 3, so when that box is ticked the name line is
    ''' what tells coh and bramble apart.
    ''' </summary>
    Private Sub coh()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Body Armour)" + Environment.NewLine
            txtDISPLAY.Text += "Chains Of Honor" + Environment.NewLine
            ' Four tokens, matching the 4-socket header above.
            txtDISPLAY.Text += "[DOL] [UM] [BER] [IST]" + Environment.NewLine
            txtDISPLAY.Text += "+2 To All Skills" + Environment.NewLine
            txtDISPLAY.Text += "+200% Damage to Deamons" + Environment.NewLine
            txtDISPLAY.Text += "+100% Damage to Undead" + Environment.NewLine
            txtDISPLAY.Text += "8% Life Stolen Per hit" + Environment.NewLine
            txtDISPLAY.Text += "+70% Enhanced Defense" + Environment.NewLine
            txtDISPLAY.Text += "+20 To Strength" + Environment.NewLine
            txtDISPLAY.Text += "Replenish Life +7" + Environment.NewLine
            txtDISPLAY.Text += "All Resistances +65" + Environment.NewLine
            txtDISPLAY.Text += "Damage Reduced by 8%" + Environment.NewLine
            txtDISPLAY.Text += "25% Chance Of Getting Magic Items" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' One of four methods reading chk_WEAPONS, together with botd, silenceikeeeelyou and venom.
    ''' Ticking that box adds up to four blocks, with socket counts 5, 6, 6 and 3, in whatever order
    ''' the caller runs them.
    ''' </summary>
    Private Sub cta()
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(5 Socket Weapons)" + Environment.NewLine
            txtDISPLAY.Text += "Call To Arms" + Environment.NewLine
            txtDISPLAY.Text += "[AMN] [RAL] [MAL] [IST] [OHM]" + Environment.NewLine
            txtDISPLAY.Text += "+1 To All Skills" + Environment.NewLine
            txtDISPLAY.Text += "+40% Increased Attack Speed" + Environment.NewLine
            txtDISPLAY.Text += "+250-290% Enhanced Damage" + Environment.NewLine
            txtDISPLAY.Text += "Adds 5-30 Fire Damage" + Environment.NewLine
            txtDISPLAY.Text += "7% Life Stolen Per Hit" + Environment.NewLine
            txtDISPLAY.Text += "+2-6 To Battle Command" + Environment.NewLine
            txtDISPLAY.Text += "+1-6 Tp Battle Orders" + Environment.NewLine
            txtDISPLAY.Text += "+1-4 To Battle Cry" + Environment.NewLine
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine
            txtDISPLAY.Text += "Replenish Life +12" + Environment.NewLine
            txtDISPLAY.Text += "30% Chance of Getting Magical Items" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Shares the chk_WEAPONS gate with cta. Its six tokens match the 6-socket header and, with
    ''' silenceikeeeelyou, form the longest token lists in the file.
    ''' </summary>
    Private Sub botd()
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(6 Socket Weapons)" + Environment.NewLine
            txtDISPLAY.Text += "Breath of the Dieing" + Environment.NewLine
            txtDISPLAY.Text += "[VEX] [HEL] [EL] [ELD] [ZOD] [ETH]" + Environment.NewLine
            txtDISPLAY.Text += "50% Chance to cast level 20 poison nova when you kill an enemy" + Environment.NewLine
            txtDISPLAY.Text += "Indestructible" + Environment.NewLine
            txtDISPLAY.Text += "+60% increased Attack speed" + Environment.NewLine
            ' Like the other ranges, this line is display text only and carries no numeric value
            ' the program can read back.
            txtDISPLAY.Text += "+350-400% Enhanced damage" + Environment.NewLine
            txtDISPLAY.Text += "+200% Damage to Undead" + Environment.NewLine
            txtDISPLAY.Text += "+50 To attack Rating" + Environment.NewLine
            txtDISPLAY.Text += "+50 To Attack Ratinf Vs Undead" + Environment.NewLine
            txtDISPLAY.Text += "7% Mana Stolen Per Hit" + Environment.NewLine
            txtDISPLAY.Text += "12-15% Life Stolen Per hit" + Environment.NewLine
            txtDISPLAY.Text += "Prevnt Monster Heal" + Environment.NewLine
            txtDISPLAY.Text += "+30 To All Attributes" + Environment.NewLine
            txtDISPLAY.Text += "+1 To Light Radius" + Environment.NewLine
            txtDISPLAY.Text += "Requirements -20%" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Shares chk_Armour with coh and wealth. Like coh, its header reads 4 Socket Body Armour, so
    ''' with that box ticked two blocks with identical headers can appear, distinguished only from
    ''' the name line onward.
    ''' </summary>
    Private Sub bramble()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Body Armour)" + Environment.NewLine
            txtDISPLAY.Text += "Bramble" + Environment.NewLine
            txtDISPLAY.Text += "[RAL] [OHM] [SUR] [ETH]" + Environment.NewLine
            ' The "(Varies)" suffix is part of the literal string, not a flag the code checks.
            txtDISPLAY.Text += "Level 15-21 thorns Aura when equiped (Varies)" + Environment.NewLine
            txtDISPLAY.Text += "+25-50% to Poison Skill damage (varies)" + Environment.NewLine
            txtDISPLAY.Text += "+50% Faster Hit Recovery" + Environment.NewLine
            txtDISPLAY.Text += "+300 Defense" + Environment.NewLine
            txtDISPLAY.Text += "Increase Maximum mana 5%" + Environment.NewLine
            txtDISPLAY.Text += "Regenerate Mana 15%" + Environment.NewLine
            txtDISPLAY.Text += "+5% to Maximum Cold Resist" + Environment.NewLine
            txtDISPLAY.Text += "Fire Resist +30%" + Environment.NewLine
            txtDISPLAY.Text += "Poison Resist +100%" + Environment.NewLine
            txtDISPLAY.Text += "+13 to Life After each Kill" + Environment.NewLine
            txtDISPLAY.Text += "Level 13 Spirit of barbs (33 Charges)" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Gated only by chk_ASH, which no other method here reads. The header names three item
    ''' families, and the token list has five entries to match its 5-socket count.
    ''' </summary>
    Private Sub beast()
        If chk_ASH.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(5 Socket Axes/Scepters/Hammers)" + Environment.NewLine
            txtDISPLAY.Text += "Beast" + Environment.NewLine
            txtDISPLAY.Text += "[BER] [TIR] [UM] [MAL] [LUM]" + Environment.NewLine
            txtDISPLAY.Text += "Level 9 Fanaticism Aura when equipped" + Environment.NewLine
            txtDISPLAY.Text += "+40% Increased Attack Speed" + Environment.NewLine
            ' Percent ranges and their "(varies)" notes are copied verbatim into the text box.
            txtDISPLAY.Text += "+240-270% Enhanced Damage (varies)" + Environment.NewLine
            txtDISPLAY.Text += "20% Chance of Crushing Blow" + Environment.NewLine
            txtDISPLAY.Text += "25% Chance of open wounds" + Environment.NewLine
            txtDISPLAY.Text += "+3 To Werebear" + Environment.NewLine
            txtDISPLAY.Text += "+3 to Lycanthropy" + Environment.NewLine
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine
            txtDISPLAY.Text += "+25-40 to Strength" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Energy" + Environment.NewLine
            txtDISPLAY.Text += "+2 Mana after each kill" + Environment.NewLine
            txtDISPLAY.Text += "Level 13 Summon Grizzly (5 Charges)" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' The third method in the chk_WEAPONS group. Its six tokens and 6-socket header match botd's
    ''' counts, so those two blocks share the same header line and differ from the name onward.
    ''' </summary>
    Private Sub silenceikeeeelyou()
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(6 Socket Weapons)" + Environment.NewLine
            txtDISPLAY.Text += "Silence" + Environment.NewLine
            txtDISPLAY.Text += "[DOL] [ELD] [HEL] [IST] [TIR] [VEX]" + Environment.NewLine
            txtDISPLAY.Text += "200% Enhanced Damage" + Environment.NewLine
            txtDISPLAY.Text += "175% Damage Vs Undead" + Environment.NewLine
            txtDISPLAY.Text += "Requirements -20%" + Environment.NewLine
            txtDISPLAY.Text += "20% Increased Attack Speed" + Environment.NewLine
            txtDISPLAY.Text += "+50 Attack Rating Vs Undead" + Environment.NewLine
            txtDISPLAY.Text += "+2 To All Skill Levels" + Environment.NewLine
            txtDISPLAY.Text += "All Resistances +75%" + Environment.NewLine
            txtDISPLAY.Text += "20% Faster Hit Recovery" + Environment.NewLine
            txtDISPLAY.Text += "11% Mana Stolen Per Hit" + Environment.NewLine
            txtDISPLAY.Text += "Hit Causes Monster To Flee 25%" + Environment.NewLine
            txtDISPLAY.Text += "Hit Blinds Target" + Environment.NewLine
            txtDISPLAY.Text += "+2 Mana After Each Kill" + Environment.NewLine
            txtDISPLAY.Text += "30% Better Chance of Getting Magic Items" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' The only method gated by chk_MELEE. Header and token list both count 5.
    ''' </summary>
    Private Sub honor()
        If chk_MELEE.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(5 Socket Melee Weapons)" + Environment.NewLine
            txtDISPLAY.Text += "Honor" + Environment.NewLine
            txtDISPLAY.Text += "[AMN] [EL] [ITH] [TIR] [SOL]" + Environment.NewLine
            txtDISPLAY.Text += "+160% Enhanced Damage" + Environment.NewLine
            txtDISPLAY.Text += "+9 To Minimum Damage" + Environment.NewLine
            txtDISPLAY.Text += "+9 To Maximum Damage" + Environment.NewLine
            txtDISPLAY.Text += "25% Deadly Strike" + Environment.NewLine
            txtDISPLAY.Text += "250 To Attack Rating" + Environment.NewLine
            txtDISPLAY.Text += "+1 to All Skills" + Environment.NewLine
            txtDISPLAY.Text += "7% Life Stolen Per Hit" + Environment.NewLine
            txtDISPLAY.Text += "Replenish Life +10" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Strength" + Environment.NewLine
            txtDISPLAY.Text += "+1 to Light Radius" + Environment.NewLine
            txtDISPLAY.Text += "+2 to mana After Each Kill" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' The only method gated by chk_STAVE. Header and token list both count 4.
    ''' </summary>
    Private Sub memory()
        If chk_STAVE.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Staves)" + Environment.NewLine
            txtDISPLAY.Text += "Memory" + Environment.NewLine
            txtDISPLAY.Text += "[LUM] [IO] [SOL] [ETH]" + Environment.NewLine
            txtDISPLAY.Text += "+3 To Sorceress Skills" + Environment.NewLine
            txtDISPLAY.Text += "33% Faster cast Rate" + Environment.NewLine
            txtDISPLAY.Text += "Increase Maximum Mana 20%" + Environment.NewLine
            txtDISPLAY.Text += "+3 Energy Shield" + Environment.NewLine
            txtDISPLAY.Text += "+2 Static field" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Energy" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Vitality" + Environment.NewLine
            txtDISPLAY.Text += "+9 To Minimum Damage" + Environment.NewLine
            txtDISPLAY.Text += "-25% Target Defense" + Environment.NewLine
            txtDISPLAY.Text += "Magic Damage Reduced by 7" + Environment.NewLine
            txtDISPLAY.Text += "+50% Enhanced Defense" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' The only method gated by chk_SCEPTERS. Header and token list both count 4.
    ''' </summary>
    Private Sub holythunder()
        If chk_SCEPTERS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Scepters)" + Environment.NewLine
            txtDISPLAY.Text += "Holy Thunder" + Environment.NewLine
            txtDISPLAY.Text += "[ETH] [RAL] [ORT] [TAL]" + Environment.NewLine
            txtDISPLAY.Text += "+60% Enhanced Damage" + Environment.NewLine
            txtDISPLAY.Text += "-25% Target Defense" + Environment.NewLine
            txtDISPLAY.Text += "Adds 5-30 Fire Damage" + Environment.NewLine
            txtDISPLAY.Text += "adds 21-110 Lightning Damage" + Environment.NewLine
            txtDISPLAY.Text += "+20 Poison over 1 second" + Environment.NewLine
            txtDISPLAY.Text += "+10 to Maximum Damage" + Environment.NewLine
            txtDISPLAY.Text += "Lightning Resist +60%" + Environment.NewLine
            txtDISPLAY.Text += "+5 To Maximum Lightning Resistance" + Environment.NewLine
            txtDISPLAY.Text += "+3 To Holy Shock (Paladin)" + Environment.NewLine
            ' The charge count in parentheses is part of the string, like every other number in
            ' these blocks.
            txtDISPLAY.Text += "Level 7 Chain Lightning (60 Charges)" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' The last of the three chk_Armour methods and the shortest block in the file. It makes nine
    ''' appends: blank line, header, name, tokens, four property lines and separator.
    ''' </summary>
    Private Sub wealth()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Body Armour)" + Environment.NewLine
            txtDISPLAY.Text += "Wealth" + Environment.NewLine
            txtDISPLAY.Text += "[LEM] [KO] [TIR]" + Environment.NewLine
            txtDISPLAY.Text += "300% Gold From Monsters" + Environment.NewLine
            txtDISPLAY.Text += "100% Better Chance of Getting Magic Items" + Environment.NewLine
            txtDISPLAY.Text += "+2 TO Mana after Each Kill" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Dexterity" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' The last of the four chk_WEAPONS methods and the only one of them with a 3-socket header.
    ''' Its eleven property-area lines still end with the shared separator.
    ''' </summary>
    Private Sub venom()
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Weapons)" + Environment.NewLine
            txtDISPLAY.Text += "Venom" + Environment.NewLine
            ' Token text is copied into the text box exactly as written here, with no case change
            ' or other normalisation.
            txtDISPLAY.Text += "[Tal] [DOL] [MAL]" + Environment.NewLine
            txtDISPLAY.Text += "Hit Causes Monster To Flee 25%" + Environment.NewLine
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine
            txtDISPLAY.Text += "Ignore Targets Defense" + Environment.NewLine
            txtDISPLAY.Text += "7% Mana Stolen per hit" + Environment.NewLine
            txtDISPLAY.Text += "Level 15 Poison Explosion (27 Charges)" + Environment.NewLine
            txtDISPLAY.Text += "Level 13 Poison Nova (11 Charges)" + Environment.NewLine
            txtDISPLAY.Text += "+273 Poison over 6 seconds" + Environment.NewLine
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' The second method on chk_Helms alongside delirium. Both print a 3-socket header, so their
    ''' blocks differ from the name line onward.
    ''' </summary>
    Private Sub radiance()
        If chk_Helms.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Helms)" + Environment.NewLine
            txtDISPLAY.Text += "Radiance" + Environment.NewLine
            txtDISPLAY.Text += "[NEF] [SOL] [ITH]" + Environment.NewLine
            txtDISPLAY.Text += "+75% Enhanced Defense" + Environment.NewLine
            txtDISPLAY.Text += "+30 Defense againse Missiles" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Energy" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Vitality" + Environment.NewLine
            txtDISPLAY.Text += "15% Damage Goes to Mana" + Environment.NewLine
            txtDISPLAY.Text += "Magic Damage Reduced by 3" + Environment.NewLine
            txtDISPLAY.Text += "+33 To Mana" + Environment.NewLine
            txtDISPLAY.Text += "Damage Reduced by 7" + Environment.NewLine
            txtDISPLAY.Text += "+7 to light Radius" + Environment.NewLine
            ' The empty line before End If is only source spacing; the block still ends with the
            ' separator and a NewLine like the others.
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine

        End If
    End Sub
    ''' <summary>
    ''' The only method gated by chk_MISSILE. Header and token list both count 3.
    ''' </summary>
    Private Sub melody()
        If chk_MISSILE.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Missile Weapons)" + Environment.NewLine
            txtDISPLAY.Text += "Melody" + Environment.NewLine
            txtDISPLAY.Text += "[SHAEL] [KO] [NEF]" + Environment.NewLine
            txtDISPLAY.Text += "+50% Enhanced Damage" + Environment.NewLine
            txtDISPLAY.Text += "300% Damage VS Undead" + Environment.NewLine
            txtDISPLAY.Text += "+3 To Bow And Crosebow Skills(Amazon)" + Environment.NewLine
            txtDISPLAY.Text += "+3 To Critical Strike (Amazon)" + Environment.NewLine
            txtDISPLAY.Text += "+3 To Dodge (Amazon)" + Environment.NewLine
            txtDISPLAY.Text += "+3 To Slow Missiles (Amazon)" + Environment.NewLine
            txtDISPLAY.Text += "20% Increased Attack Speed" + Environment.NewLine
            txtDISPLAY.Text += "+10 To Dexterity" + Environment.NewLine
            txtDISPLAY.Text += "Knockback" + Environment.NewLine
            ' Like every block here, this one ends with the dashed separator and a NewLine, so
            ' after any appended block the text ends on a fresh line. The next block's leading
            ' bare NewLine then yields exactly one blank line between entries.
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine
        End If
    End Sub
End Class
