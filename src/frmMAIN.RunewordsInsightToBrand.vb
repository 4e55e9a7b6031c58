Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

#Region "Runeword Subs"
    ''' <summary>
    ''' Shown when chk_ASP or chk_aph is ticked. Ticking both still gives one block, because it is a
    ''' single If. Or evaluates both sides, which here costs only two property reads.
    ''' </summary>
    Private Sub insight()
        ' Each Text += rebuilds the whole TextBox string and assigns it back, and setting Text
        ' raises TextChanged whenever the value changes. This block's 17 lines therefore mean 17
        ' reassignments: one blank, four heading lines, eleven bonuses and the separator. Nothing
        ' here clears txtDISPLAY, so calling insight twice appends the block twice.
        If chk_ASP.Checked = True Or chk_aph.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            ' Every block in this region opens with the same four heading lines in the same order:
            ' socket header, ladder banner, name and rune list.
            txtDISPLAY.Text += "(4 Socket Polearms/Staves)" + Environment.NewLine()
            ' This banner is repeated as a separate literal in each block, so changing its wording
            ' means editing every copy in the region.
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            ' Several blocks share a header text, such as the four-socket missile ones. In those
            ' blocks only this name line and the rune list below tell them apart.
            txtDISPLAY.Text += "Insight" + Environment.NewLine()
            ' Runes are listed in socketing order, and their count must match the socket count in
            ' the header: four runes here for "(4 Socket ...)".
            txtDISPLAY.Text += "[RAL][TIR][TAL][SOL]" + Environment.NewLine()
            ' Range text such as 12-17 or 200-260% is plain literal text. Nothing in this sub
            ' parses it or computes it.
            txtDISPLAY.Text += "Level 12-17 Meditation Aura When Equipped" + Environment.NewLine()
            txtDISPLAY.Text += "+35% Faster Cast Rate" + Environment.NewLine()
            txtDISPLAY.Text += "+200-260% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+9 To Minimum Damage" + Environment.NewLine()
            txtDISPLAY.Text += "180-250% Bonus to Attack Rating" + Environment.NewLine()
            txtDISPLAY.Text += "Adds 5-30 Fire Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+75 Poison Damage Over 5 Seconds" + Environment.NewLine()
            txtDISPLAY.Text += "+1-6 To Critical Strike" + Environment.NewLine()
            txtDISPLAY.Text += "+5 To All Attributes" + Environment.NewLine()
            txtDISPLAY.Text += "+2 To Mana After Each Kill" + Environment.NewLine()
            txtDISPLAY.Text += "23% Better Chance of Getting Magic Items" + Environment.NewLine()
            ' The dashed line closes the block, and the next block begins with its own blank line.
            ' For example, insight followed by infinity leaves this separator, then one empty
            ' line, then "(4 Socket Polearms)".
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Same gate as insight, so the two always appear together. Their order in the display follows
    ''' the order the caller runs them in.
    ''' </summary>
    Private Sub infinity()
        ' This block adds 16 lines: the blank, four heading lines, ten bonuses and the separator.
        ' Insight has the same gate, so one tick of chk_ASP or chk_aph adds 17 plus 16, which is
        ' 33 lines.
        If chk_ASP.Checked = True Or chk_aph.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            ' This header lists polearms only, while insight's also names staves. The gate does
            ' not tell the two apart, so both blocks appear for either box.
            txtDISPLAY.Text += "(4 Socket Polearms)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Infinity" + Environment.NewLine()
            txtDISPLAY.Text += "[BER][MAL][BER][IST]" + Environment.NewLine()
            txtDISPLAY.Text += "50% Chance To Cast Level 20 Chain Lightning When You Kill An Enemy" + Environment.NewLine()
            txtDISPLAY.Text += "Level 12 Conviction Aura When Equipped" + Environment.NewLine()
            txtDISPLAY.Text += "+35% Faster Run/Walk" + Environment.NewLine()
            txtDISPLAY.Text += "+255-325% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "-(45-55)% To Enemy Lightning Resistance" + Environment.NewLine()
            txtDISPLAY.Text += "40% Chance of Crushing Blow" + Environment.NewLine()
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine()
            txtDISPLAY.Text += "0.5-49.5 To Vitality (Based on Char Level)" + Environment.NewLine()
            txtDISPLAY.Text += "30% Better Chance of Getting Magic Items" + Environment.NewLine()
            txtDISPLAY.Text += "Level 21 Cyclone Armor (30 Charges)" + Environment.NewLine()
            ' Like every sub here, this one only appends. Earlier text in txtDISPLAY stays as it
            ' was.
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' One of six subs gated by chk_MISSILE, so ticking that box alone adds six blocks.
    ''' </summary>
    Private Sub wrath()
        ' Wrath writes 17 lines, with eleven bonuses. The six subs gated by chk_MISSILE are wrath,
        ' ice, harmony, faith, edge and brand, and they write 17, 18, 19, 17, 16 and 16 lines, so
        ' all six together add 103 lines.
        If chk_MISSILE.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            txtDISPLAY.Text += "(4 Socket Missile Weapons)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Wrath" + Environment.NewLine()
            txtDISPLAY.Text += "[PUL][LUM][BER][MAL]" + Environment.NewLine()
            txtDISPLAY.Text += "30% Chance To Cast Level 1 Decrepify On Striking" + Environment.NewLine()
            txtDISPLAY.Text += "5% Chance To Cast Level 10 Life Tap On Striking" + Environment.NewLine()
            txtDISPLAY.Text += "+375% Damage To Demons" + Environment.NewLine()
            txtDISPLAY.Text += "+100 To Attack Rating Against Demons" + Environment.NewLine()
            txtDISPLAY.Text += "+250-300% Damage To Undead" + Environment.NewLine()
            txtDISPLAY.Text += "Adds 85-120 Magic Damage" + Environment.NewLine()
            txtDISPLAY.Text += "Adds 41-240 Lightning Damage" + Environment.NewLine()
            txtDISPLAY.Text += "20% Chance of Crushing Blow" + Environment.NewLine()
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine()
            txtDISPLAY.Text += "+10 To Energy" + Environment.NewLine()
            ' The space inside the quotes goes into the display just before the line break. The +
            ' joins two strings here, so no numeric conversion takes place.
            txtDISPLAY.Text += "+Cannot Be Frozen " + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Appends the Ice block when chk_MISSILE is ticked. Otherwise it returns without touching
    ''' txtDISPLAY.
    ''' </summary>
    Private Sub ice()
        ' Checked is already a Boolean, so Checked = True gives the same result as the bare
        ' Checked test used in fortitude, faith and edge.
        If chk_MISSILE.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            txtDISPLAY.Text += "(4 Socket Missile Weapons)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Ice" + Environment.NewLine()
            txtDISPLAY.Text += "[AMN][SHAEL][JAH][LO]" + Environment.NewLine()
            ' Twelve bonus lines follow, so this block is 18 lines long, one more than wrath.
            txtDISPLAY.Text += "100% Chance To Cast Level 40 Blizzard When You Level-up" + Environment.NewLine()
            txtDISPLAY.Text += "+25% Chance To Cast Level 22 Frost Nova On Striking" + Environment.NewLine()
            txtDISPLAY.Text += "Level 18 Holy Freeze Aura When Equipped" + Environment.NewLine()
            txtDISPLAY.Text += "++20% Increased Attack Speed" + Environment.NewLine()
            txtDISPLAY.Text += "+140-210% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "Ignore Target's Defense" + Environment.NewLine()
            txtDISPLAY.Text += "+25-30% To Cold Skill Damage" + Environment.NewLine()
            txtDISPLAY.Text += "-20% To Enemy Cold Resistance" + Environment.NewLine()
            txtDISPLAY.Text += "+10 To Dexterity" + Environment.NewLine()
            txtDISPLAY.Text += "7% Life Stolen Per Hit" + Environment.NewLine()
            txtDISPLAY.Text += "+20% Deadly Strike" + Environment.NewLine()
            ' Each bonus line carries its own Environment.NewLine. The last bonus is therefore
            ' already terminated when the separator is appended.
            txtDISPLAY.Text += "3-300% Extra Gold From Monsters Based on char Level" + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Appends the Harmony block under chk_MISSILE. At 19 lines with thirteen bonuses, it is the
    ''' longest of that box's six blocks.
    ''' </summary>
    Private Sub harmony()
        If chk_MISSILE.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            txtDISPLAY.Text += "(4 Socket Missile Weapons)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Harmony" + Environment.NewLine()
            txtDISPLAY.Text += "[TIR][ITH][SOL][KO]" + Environment.NewLine()
            txtDISPLAY.Text += "Level 10 Vigor Aura When Equipped" + Environment.NewLine()
            txtDISPLAY.Text += "+200-275% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+9 To Minimum Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+9 To Maximum Damage" + Environment.NewLine()
            ' The three elemental damage lines each hold their own copy of the 55-160 range.
            ' Editing one literal leaves the other two unchanged.
            txtDISPLAY.Text += "Adds 55-160 Lightning Damage" + Environment.NewLine()
            txtDISPLAY.Text += "Adds 55-160 Fire Damage" + Environment.NewLine()
            txtDISPLAY.Text += "Adds 55-160 Cold Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+2-6 To Valkyrie" + Environment.NewLine()
            txtDISPLAY.Text += "+10 To Dexterity" + Environment.NewLine()
            txtDISPLAY.Text += "Regenerate Mana 20%" + Environment.NewLine()
            txtDISPLAY.Text += "+2 To Mana After Each Kill" + Environment.NewLine()
            txtDISPLAY.Text += "+2 To Light Radius" + Environment.NewLine()
            ' As in infinity, the charges line comes last, just before the separator. The space
            ' inside its quotes is written to the display.
            txtDISPLAY.Text += "Level 20 Revive (25 Charges) " + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Appends Grief, 18 lines with twelve bonuses, only when chk_SA is ticked. Together with death
    ''' on the same box, ticking chk_SA alone adds 18 plus 19, which is 37 lines.
    ''' </summary>
    Private Sub grief()
        If chk_SA.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            ' Five-socket recipe: the header says 5 and the rune list below holds five entries,
            ' and the two must change together.
            txtDISPLAY.Text += "(5 Socket Swords/Axes)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Grief" + Environment.NewLine()
            txtDISPLAY.Text += "[ETH][TIR][LO][MAL][RAL]" + Environment.NewLine()
            txtDISPLAY.Text += "35% Chance To Cast Level 15 Venom On Striking" + Environment.NewLine()
            txtDISPLAY.Text += "+30-40% Increased Attack Speed" + Environment.NewLine()
            txtDISPLAY.Text += "Damage +340-400" + Environment.NewLine()
            txtDISPLAY.Text += "Ignore Target's Defense" + Environment.NewLine()
            txtDISPLAY.Text += "-25% Target Defense" + Environment.NewLine()
            ' Fractional bounds such as 1.875 and 185.625 are part of the literal. No arithmetic
            ' in this sub produces them.
            txtDISPLAY.Text += "1.875-185.625% Damage To Demons (based on char level)" + Environment.NewLine()
            txtDISPLAY.Text += "Adds 5-30 Fire Damage" + Environment.NewLine()
            txtDISPLAY.Text += "-20-25% To Enemy Poison Resistance" + Environment.NewLine()
            txtDISPLAY.Text += "20% Deadly Strike" + Environment.NewLine()
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine()
            txtDISPLAY.Text += "+2 To Mana After Each Kill" + Environment.NewLine()
            txtDISPLAY.Text += "+10-15 Life After Each Kill" + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Two separate Ifs, not ElseIf. With both chk_WEAPONS and chk_Armour ticked, Fortitude is
    ''' listed twice with the same header and rune order but different bonus lists. This first list
    ''' holds the weapon bonuses such as damage and attack rating.
    ''' </summary>
    Private Sub fortitude()
        ' If this box is clear, the first block is skipped but the armour test below still runs.
        ' So chk_Armour alone gives exactly one Fortitude block, and both boxes give two blocks of
        ' 18 lines each, 36 in all.
        If chk_WEAPONS.Checked Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            txtDISPLAY.Text += "(4 Socket Weapons/Body Armour)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Fortitude" + Environment.NewLine()
            ' Rune names here are separated by spaces, while insight and infinity write them
            ' without. The text goes to the display as written.
            txtDISPLAY.Text += "[EL] [SOL] [DOL] [LO]" + Environment.NewLine()
            ' The first three bonuses match the armour block. After them, the weapon list adds
            ' minimum damage, attack rating, deadly strike and flee chance, and only then come the
            ' defense, life, resistance, mana and light-radius lines the two blocks share.
            txtDISPLAY.Text += "20% Chance To Cast Level 15 Chilling Armor when Struck" + Environment.NewLine()
            txtDISPLAY.Text += "+25% Faster Cast Rate" + Environment.NewLine()
            txtDISPLAY.Text += "+300% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+9 To Minimum Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+50 To Attack Rating" + Environment.NewLine()
            txtDISPLAY.Text += "20% Deadly Strike" + Environment.NewLine()
            txtDISPLAY.Text += "Hit Causes Monster To Flee 25%" + Environment.NewLine()
            txtDISPLAY.Text += "+200% Enhanced Defense" + Environment.NewLine()
            txtDISPLAY.Text += "+1.5 - Lots TO Life" + Environment.NewLine()
            txtDISPLAY.Text += "All Resistances +25-30" + Environment.NewLine()
            txtDISPLAY.Text += "12% Damage Taken Goes To Mana" + Environment.NewLine()
            txtDISPLAY.Text += "+1 To Light Radius" + Environment.NewLine()
            ' This separator ends the weapon block. When chk_Armour is also ticked, the armour
            ' block's leading blank line follows directly after it.
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If

        ' Checked independently of the block above. This second list holds the armour bonuses such
        ' as defense, life replenish and damage reduction.
        If chk_Armour.Checked Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            ' The heading lines and rune list are repeated literally rather than shared. A change
            ' to the header or runes has to be made in both blocks to keep them matching.
            txtDISPLAY.Text += "(4 Socket Weapons/Body Armour)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Fortitude" + Environment.NewLine()
            txtDISPLAY.Text += "[EL] [SOL] [DOL] [LO]" + Environment.NewLine()
            ' The shared bonuses keep the weapon block's order. Defense, replenish life, maximum
            ' lightning resist and damage reduction are placed between them.
            txtDISPLAY.Text += "20% Chance To Cast Level 15 Chilling Armor when Struck" + Environment.NewLine()
            txtDISPLAY.Text += "+25% Faster Cast Rate" + Environment.NewLine()
            txtDISPLAY.Text += "+300% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+200% Enhanced Defense" + Environment.NewLine()
            txtDISPLAY.Text += "+15 Defense" + Environment.NewLine()
            txtDISPLAY.Text += "+1.5 - Lots TO Life" + Environment.NewLine()
            txtDISPLAY.Text += "Replenish Life +7" + Environment.NewLine()
            txtDISPLAY.Text += "+5% To Maximum Lightning Resist" + Environment.NewLine()
            txtDISPLAY.Text += "All Resistances +25-30" + Environment.NewLine()
            txtDISPLAY.Text += "Damage Reduced By 7" + Environment.NewLine()
            txtDISPLAY.Text += "12% Damage Taken Goes To Mana" + Environment.NewLine()
            ' This line keeps a space before its line break, which the weapon block's light-radius
            ' line does not. The two blocks' shared lines are therefore not identical character
            ' for character.
            txtDISPLAY.Text += "+1 To Light Radius " + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If

    End Sub

    ''' <summary>
    ''' Appends the Faith block under chk_MISSILE: 17 lines, with eleven bonuses.
    ''' </summary>
    Private Sub faith()
        If chk_MISSILE.Checked Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            txtDISPLAY.Text += "(4 Socket Missile Weapons)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Faith" + Environment.NewLine()
            txtDISPLAY.Text += "[OHM] [JAH] [LEM] [ELD]" + Environment.NewLine()
            txtDISPLAY.Text += "Level 12-15 Fanaticism Aura When Equipped" + Environment.NewLine()
            txtDISPLAY.Text += "+1-2 To All Skills" + Environment.NewLine()
            txtDISPLAY.Text += "+330% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+Ignore Target's Defense" + Environment.NewLine()
            txtDISPLAY.Text += "+300% Bonus To Attack Rating" + Environment.NewLine()
            txtDISPLAY.Text += "+75% Damage To Undead" + Environment.NewLine()
            txtDISPLAY.Text += "+50 To Attack Rating Against Undead" + Environment.NewLine()
            ' Each bonus is a separate literal appended in turn. Reordering these lines changes
            ' the display order and nothing else.
            txtDISPLAY.Text += "+120 Fire Damage" + Environment.NewLine()
            txtDISPLAY.Text += "+All Resistances +15" + Environment.NewLine()
            txtDISPLAY.Text += "10% Reanimate As: Returned" + Environment.NewLine()
            txtDISPLAY.Text += "75% Extra Gold From Monsters " + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Appends the Edge block under chk_MISSILE: 16 lines, with ten bonuses. It is the only
    ''' three-rune entry of that box's six blocks.
    ''' </summary>
    Private Sub edge()
        If chk_MISSILE.Checked Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            ' Three-socket recipe with three runes, so this header cannot be copied from the
            ' four-socket subs unchanged.
            txtDISPLAY.Text += "(3 Socket Missile Weapons)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Edge" + Environment.NewLine()
            txtDISPLAY.Text += "[TIR] [TAL] [AMN]" + Environment.NewLine()
            txtDISPLAY.Text += "Level 15 Thorns Aura When Equipped" + Environment.NewLine()
            txtDISPLAY.Text += "+35% Increased Attack Speed" + Environment.NewLine()
            txtDISPLAY.Text += "320-380% Damage To Demons" + Environment.NewLine()
            txtDISPLAY.Text += "280% Damage To Undead" + Environment.NewLine()
            txtDISPLAY.Text += "+75 Poison Damage Over 5 Seconds" + Environment.NewLine()
            txtDISPLAY.Text += "7% Lifes Stolen Per Hit" + Environment.NewLine()
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine()
            txtDISPLAY.Text += "+5-10 To All Attributes" + Environment.NewLine()
            txtDISPLAY.Text += "+2 Mana After Each Kill" + Environment.NewLine()
            txtDISPLAY.Text += "Reduces All Vendor Prices 15%" + Environment.NewLine()
            ' The separator closes the block. Any block appended next begins with its own blank
            ' line.
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Appends the Dream block, 17 lines with eleven bonuses, when helms, shields or both are
    ''' ticked.
    ''' </summary>
    Private Sub dream()
        ' Helms, shields or both give a single block. The per-type differences are carried by the
        ' "(Helms Only)" and "(Shields Only)" lines, unlike fortitude, which splits into two
        ' blocks.
        If chk_Helms.Checked Or chk_Shields.Checked Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            txtDISPLAY.Text += "(3 Socket Helms/Shields)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Dream" + Environment.NewLine()
            txtDISPLAY.Text += "[IO] [JAH] [PUL]" + Environment.NewLine()
            txtDISPLAY.Text += "10% Chance To Cast Level 15 Confuse When Struck" + Environment.NewLine()
            txtDISPLAY.Text += "Level 15 Holy Shock Aura When Equipped" + Environment.NewLine()
            txtDISPLAY.Text += "+20-30% Faster Hit Recovery" + Environment.NewLine()
            ' The defense range is display text only. Nothing in this sub reads the checkboxes
            ' again to pick a value.
            txtDISPLAY.Text += "+150-220 Defense" + Environment.NewLine()
            txtDISPLAY.Text += "+10 To Vitality" + Environment.NewLine()
            ' Both per-type lines are always printed, whichever of the two boxes is ticked.
            txtDISPLAY.Text += "Increase Maximum Life 5% (Helms Only)" + Environment.NewLine()
            txtDISPLAY.Text += "+50 To Life (Shields Only)" + Environment.NewLine()
            txtDISPLAY.Text += ".5-61% To Mana Based On Char level" + Environment.NewLine()
            txtDISPLAY.Text += "All Restances +5-20" + Environment.NewLine()
            txtDISPLAY.Text += "12-25% Better Chance of Getting Magic Items" + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Appends the Dragon block when body armour, shields or both are ticked. It is 19 lines with
    ''' thirteen bonuses.
    ''' </summary>
    Private Sub dragon()
        ' One block for body armour, shields or both. As in dream, the per-type bonuses are marked
        ' inline rather than split into separate blocks.
        If chk_Armour.Checked Or chk_Shields.Checked Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            ' chk_Armour also gates fortitude's second block. Ticking it alone therefore adds
            ' Dragon's 19 lines plus that 18-line block, 37 lines across the two subs.
            txtDISPLAY.Text += "(3 Socket Body Armour/Shields)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Dragon" + Environment.NewLine()
            txtDISPLAY.Text += "[SUR] [LO] [SOL]" + Environment.NewLine()
            txtDISPLAY.Text += "20% Chance to cast level 18 venom when struck" + Environment.NewLine()
            txtDISPLAY.Text += "12% Chance to Cast LEvel 15 Hydra On Striking" + Environment.NewLine()
            txtDISPLAY.Text += "Level 14 Holy Fire Aura When Equiped" + Environment.NewLine()
            txtDISPLAY.Text += "+360 Defense" + Environment.NewLine()
            txtDISPLAY.Text += "+230 Defense Vs Missiles" + Environment.NewLine()
            txtDISPLAY.Text += "+3-5 All Attributes" + Environment.NewLine()
            txtDISPLAY.Text += "0-47 To Strength (Based on Char Level)" + Environment.NewLine()
            ' Printed together with the shields-only line below, regardless of which box triggered
            ' the block.
            txtDISPLAY.Text += "Increase Maximum Mana 5% (Armour Only)" + Environment.NewLine()
            txtDISPLAY.Text += "+50 To Mana (Shields Only)" + Environment.NewLine()
            txtDISPLAY.Text += "+5% To Maximum Lightning Resist" + Environment.NewLine()
            txtDISPLAY.Text += "Damage Reduced By 7" + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Same gate as grief, so both five-socket sword/axe recipes always appear together.
    ''' </summary>
    Private Sub death()
        ' The second sub on chk_SA writes 19 lines with thirteen bonuses, one more than grief.
        If chk_SA.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            ' Five runes below, matching the socket count in this header.
            txtDISPLAY.Text += "(5 Socket Swords/Axes)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Death" + Environment.NewLine()
            ' The five rune names here are separated by spaces, while grief's five are written
            ' together. Each list is shown exactly as its literal spells it.
            txtDISPLAY.Text += "[HEL] [EL] [VEX] [ORT] [GUL]" + Environment.NewLine()
            txtDISPLAY.Text += "100% Chance To Cast level 44 Chain lightning when you Die" + Environment.NewLine()
            txtDISPLAY.Text += "25% Chance to Cast Level 18 Glacial Spike on Attack" + Environment.NewLine()
            txtDISPLAY.Text += "Indestructible" + Environment.NewLine()
            txtDISPLAY.Text += "300-385% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "20% Bonus To Attack Rating" + Environment.NewLine()
            txtDISPLAY.Text += "+50 To Attack Rating" + Environment.NewLine()
            txtDISPLAY.Text += "Adds 1-50 lightning damage" + Environment.NewLine()
            txtDISPLAY.Text += "7% Mana Stolen Per Hit" + Environment.NewLine()
            txtDISPLAY.Text += "50% Chance of Crushing Blow" + Environment.NewLine()
            txtDISPLAY.Text += "0.5-50% Deadly Strike(based on char level)" + Environment.NewLine()
            txtDISPLAY.Text += "+1 To Light Radius" + Environment.NewLine()
            ' The charges line and the requirements line are plain literals appended in order,
            ' after the item bonuses.
            txtDISPLAY.Text += "Level 22 Blood Golem (15 Charges)" + Environment.NewLine()
            txtDISPLAY.Text += "Requirements -20%" + Environment.NewLine()
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub

    ''' <summary>
    ''' Appends the Brand block under chk_MISSILE: 16 lines with ten bonuses. It closes the region's
    ''' set of subs.
    ''' </summary>
    Private Sub brand()
        ' Last of the chk_MISSILE subs. Its header repeats "(4 Socket Missile Weapons)" with four
        ' runes, like wrath, ice, harmony and faith.
        If chk_MISSILE.Checked = True Then
            'Updating the textbox.
            txtDISPLAY.Text += Environment.NewLine()
            txtDISPLAY.Text += "(4 Socket Missile Weapons)" + Environment.NewLine()
            txtDISPLAY.Text += "*****1.10+ Ladder Only*****" + Environment.NewLine()
            txtDISPLAY.Text += "Brand" + Environment.NewLine()
            ' Rune names are not normalised in any way, so the mixed-case name appears in the
            ' display exactly as typed.
            txtDISPLAY.Text += "[Jah] [LO] [MAL] [GUL]" + Environment.NewLine()
            txtDISPLAY.Text += "35% Chance To Cast Level 14 Amplify Damage When Struck" + Environment.NewLine()
            txtDISPLAY.Text += "100% Chance To Cast Level 18 Bone Spear On Striking" + Environment.NewLine()
            txtDISPLAY.Text += "+260-340% Enhanced Damage" + Environment.NewLine()
            txtDISPLAY.Text += "Ignore Targets Defense" + Environment.NewLine()
            txtDISPLAY.Text += "20% Bonus To Attack Rating" + Environment.NewLine()
            txtDISPLAY.Text += "+280-330% Damage To Demons" + Environment.NewLine()
            txtDISPLAY.Text += "20% Deadly Strike" + Environment.NewLine()
            txtDISPLAY.Text += "Prevent Monster Heal" + Environment.NewLine()
            txtDISPLAY.Text += "Knockback" + Environment.NewLine()
            txtDISPLAY.Text += "Fires Explosive Arrows or Bolts" + Environment.NewLine()
            ' After the last separator no further blank line is written. The display ends on the
            ' dashed line and its line break until more text is appended.
            txtDISPLAY.Text += "--------------------------" + Environment.NewLine()
        End If
    End Sub
#End Region

End Class
