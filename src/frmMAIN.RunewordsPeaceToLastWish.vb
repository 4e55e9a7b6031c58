' Appends fixed, pre-formatted item descriptions to the form's txtDISPLAY text box, with one
' private Sub per item, each guarded by one or more category check boxes on the same form. Every
' block has the same layout: a leading blank line, a header giving socket count and item types, a
' starred version label, the item name, the bracketed rune sequence, the property lines and a
' dashed separator, so blocks stay visually apart however many are appended. The subs only read
' check-box state and only append to txtDISPLAY. None of them clears the box, so output builds up
' in whatever order the subs are called.
Option Explicit On

Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The block is shown only when chk_Armour is ticked. When it is unticked the sub returns
    ''' without touching txtDISPLAY, so it can be called for any selection without producing stray
    ''' output.
    ''' </summary>
    Private Sub peace()
        If chk_Armour.Checked = True Then
            ' The blank line comes before the header rather than after the separator. Each block
            ' therefore starts on a fresh line and is set apart from text already in the box,
            ' including the previous block's dashed line.
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Body Armour)" & Environment.NewLine
            ' Each &= builds a new string from the whole current Text plus the literal and assigns
            ' it back. The cost of every line grows with the amount already displayed, and the box
            ' ends up holding the concatenation in call order.
            txtDISPLAY.Text &= "*****1.11+*****" & Environment.NewLine
            txtDISPLAY.Text &= "Peace (Amazon Only)" & Environment.NewLine
            ' The rune sequence is written out exactly as it should appear, bracket spacing
            ' included. Nothing parses or checks it.
            txtDISPLAY.Text &= "[SHAEL] [THUL] [AMN]" & Environment.NewLine
            txtDISPLAY.Text &= "4% Chance To Cast Level 5 Slow Missiles When Struck" & Environment.NewLine
            txtDISPLAY.Text &= "2% Chance To Cast level 15 Valkyrie On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Amazon Skill Levels" & Environment.NewLine
            txtDISPLAY.Text &= "+20% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Critical Strike" & Environment.NewLine
            txtDISPLAY.Text &= "Cold Resist +30%" & Environment.NewLine
            txtDISPLAY.Text &= "Attacker Takes Damage of 14" & Environment.NewLine
            ' The dashed separator closes every block in this file. Code that splits the displayed
            ' text back into entries can rely on that line ending each one.
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' PEACE
    ''' <summary>
    ''' Uses the same chk_Armour guard as peace, enlightenment and bone. With that box ticked, each
    ''' of the four appends its block when called, and their order on screen follows the call order.
    ''' </summary>
    Private Sub myth()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.11+*****" & Environment.NewLine
            txtDISPLAY.Text &= "Myth (Barbarian Only)" & Environment.NewLine
            ' This rune line is copied verbatim, uneven spacing and all. Matching it against text
            ' elsewhere requires the exact same string.
            txtDISPLAY.Text &= "[HEL][AMN] [NEF]" & Environment.NewLine
            txtDISPLAY.Text &= "3% Chance To Cast Level 1 Howl When Struck" & Environment.NewLine
            txtDISPLAY.Text &= "10% Chance To Cast Level 1 Taunt On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Barbarian Skill Levels" & Environment.NewLine
            txtDISPLAY.Text &= "+30 Defense Vs. Missile" & Environment.NewLine
            txtDISPLAY.Text &= "Replenish Life +10" & Environment.NewLine
            txtDISPLAY.Text &= "Attacker Takes Damage of 14" & Environment.NewLine
            txtDISPLAY.Text &= "Requirements -15%" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' MYTH
    ''' <summary>
    ''' Differs from the other armour entries only in its literal text; the guard and layout are
    ''' identical. A layout change, such as a new separator, has to be repeated in every sub here to
    ''' keep the blocks consistent.
    ''' </summary>
    Private Sub enlightenment()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.11+*****" & Environment.NewLine
            txtDISPLAY.Text &= "Enlightenment (Sorceress Only)" & Environment.NewLine
            txtDISPLAY.Text &= "[PUL][RAL][SOL]" & Environment.NewLine
            txtDISPLAY.Text &= "5% Chance To Cast Level 15 Blaze When Struck" & Environment.NewLine
            txtDISPLAY.Text &= "5% Chance To Cast level 15 Fire Ball On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Sorceress Skill Levels" & Environment.NewLine
            txtDISPLAY.Text &= "+1 To Warmth" & Environment.NewLine
            txtDISPLAY.Text &= "+30% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text &= "Fire Resist +30%" & Environment.NewLine
            ' Numeric values such as this reduction are fixed text. Nothing here computes, rolls
            ' or formats them, so editing a figure means editing the string.
            txtDISPLAY.Text &= "Damage Reduced By 7" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' ENLIGHTENMENT
    ''' <summary>
    ''' Another armour-only entry behind chk_Armour, following the same seven-part layout as the
    ''' other blocks.
    ''' </summary>
    Private Sub bone()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.11+*****" & Environment.NewLine
            txtDISPLAY.Text &= "Bone (Necro Only)" & Environment.NewLine
            txtDISPLAY.Text &= "[SOL] [UM] [UM]" & Environment.NewLine
            txtDISPLAY.Text &= "15% Chance To Cast level 10 Bone Armor When Struck" & Environment.NewLine
            txtDISPLAY.Text &= "15% Chance To Cast level 10 Bone Spear On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To Necromancer Skill Levels" & Environment.NewLine
            ' A range like 100-150 is shown as literal text, not calculated from anything. The
            ' same applies to every range in this file.
            txtDISPLAY.Text &= "+100-150 To Mana" & Environment.NewLine
            txtDISPLAY.Text &= "All Resistances +30" & Environment.NewLine
            txtDISPLAY.Text &= "Damage Reduced By 7" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' BONE

    ''' <summary>
    ''' Guarded by chk_SM alone. No other sub here tests that box, so ticking only chk_SM makes this
    ''' the only block in this file that appears.
    ''' </summary>
    Private Sub voiceofreason()
        If chk_SM.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(4 Socket Swords/Maces)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Voice Of Reason" & Environment.NewLine
            txtDISPLAY.Text &= "[LEM][KO][EL][ELD]" & Environment.NewLine
            txtDISPLAY.Text &= "15% Chance To Cast Level 13 Frozen Orb On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "18% Chance To Cast Level 20 Ice Blast On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "+50 To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text &= "+220-350% Damage To Demons" & Environment.NewLine
            ' The trailing space inside the quotes is part of the literal and goes into the box
            ' just before the line break.
            txtDISPLAY.Text &= "+355-375% Damage To Undead " & Environment.NewLine
            txtDISPLAY.Text &= "+50 To Attack Rating Against" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 100-220 Cold Damage" & Environment.NewLine
            txtDISPLAY.Text &= "-24% To Enemy Cold Resistance" & Environment.NewLine
            txtDISPLAY.Text &= "+10 To Dexterity" & Environment.NewLine
            txtDISPLAY.Text &= "Cannot Be Frozen" & Environment.NewLine
            txtDISPLAY.Text &= "75% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text &= "+1 To Light Radius " & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' VOICEOFREASON
    ''' <summary>
    ''' Uses two separate If blocks rather than If/ElseIf. With both chk_Shields and chk_WEAPONS
    ''' ticked, two Spirit blocks are appended, the shield listing first and the weapon listing
    ''' second, each with its own header, name and separator.
    ''' </summary>
    Private Sub spirit()
        If chk_Shields.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            ' The shield branch and the weapon branch share this header text, the name and the
            ' rune line. The header alone does not tell which branch produced the block; only the
            ' property lines differ.
            txtDISPLAY.Text &= "(4 Socket Swords/Shields)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Spirit" & Environment.NewLine
            txtDISPLAY.Text &= "[TAL][THUL][ORT][AMN]" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To All Skills" & Environment.NewLine
            txtDISPLAY.Text &= "+25-35% Faster Cast Rate" & Environment.NewLine
            txtDISPLAY.Text &= "+55% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text &= "+250 Defense Vs. Missile" & Environment.NewLine
            txtDISPLAY.Text &= "+22 To Vitality" & Environment.NewLine
            txtDISPLAY.Text &= "+89-112 To Mana" & Environment.NewLine
            txtDISPLAY.Text &= "Cold Resist +35%" & Environment.NewLine
            txtDISPLAY.Text &= "Lightning Resist +35%" & Environment.NewLine
            txtDISPLAY.Text &= "Poison Resist +35%" & Environment.NewLine
            txtDISPLAY.Text &= "+3-8 Magic Absorb" & Environment.NewLine
            txtDISPLAY.Text &= "Attacker Takes Damage of 14" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
        ' The weapon listing swaps the shield branch's resistance lines for damage and life-steal
        ' lines, while keeping the skill, cast-rate, hit-recovery, vitality, mana and absorb
        ' lines.
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(4 Socket Swords/Shields)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Spirit" & Environment.NewLine
            txtDISPLAY.Text &= "[TAL][THUL][ORT][AMN]" & Environment.NewLine
            txtDISPLAY.Text &= "+2 To All Skills" & Environment.NewLine
            txtDISPLAY.Text &= "+25-35% Faster Cast Rate" & Environment.NewLine
            txtDISPLAY.Text &= "+55% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 1-50 Lightning Damage" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 3-14 Cold Damage 3 Second Duration" & Environment.NewLine
            txtDISPLAY.Text &= "+75 Poison Damage Over 5 Seconds" & Environment.NewLine
            txtDISPLAY.Text &= "7% Life Stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text &= "+250 Defense Vs. Missile" & Environment.NewLine
            txtDISPLAY.Text &= "+22 To Vitality" & Environment.NewLine
            txtDISPLAY.Text &= "+89-112 To Mana" & Environment.NewLine
            txtDISPLAY.Text &= "+3-8 Magic Absorb" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' SPIRIT
    ''' <summary>
    ''' The three boxes are combined with Or, so the block is appended once however many of them are
    ''' ticked. For example, chk_SCEPTERS and chk_aph together still give a single Rift entry. VB's
    ''' Or evaluates every operand, which makes no difference here because each is a plain property
    ''' read.
    ''' </summary>
    Private Sub rift()
        If chk_SCEPTERS.Checked = True Or chk_ASP.Checked = True Or chk_aph.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(4 socket Polearms/Scepters)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Rift" & Environment.NewLine
            txtDISPLAY.Text &= "[HEL][KO][LEM][GUL]" & Environment.NewLine
            txtDISPLAY.Text &= "20% Chance To Cast Level 16 Tornado On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "16% Chance To Cast Level 21 Frozen Orb On Attack" & Environment.NewLine
            txtDISPLAY.Text &= "20% Bonus To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 160-250 Magic Damage" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 60-180 Fire Damage" & Environment.NewLine
            txtDISPLAY.Text &= "+5-10 To All Stats" & Environment.NewLine
            txtDISPLAY.Text &= "+10 To Dexterity" & Environment.NewLine
            txtDISPLAY.Text &= "38% Damage Taken Goes To Mana" & Environment.NewLine
            txtDISPLAY.Text &= "75% Extra Gold From Monsters" & Environment.NewLine
            ' The charge count is part of the display string only. Nothing here tracks or
            ' decrements charges.
            txtDISPLAY.Text &= "Level 15 Iron Maiden (40 Charges)" & Environment.NewLine
            txtDISPLAY.Text &= "Requirements -20% " & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' RIFT
    ''' <summary>
    ''' The condition is chk_ASP Or chk_aph, a subset of rift's test. Any selection that shows Pride
    ''' also satisfies Rift's guard, but ticking only chk_SCEPTERS shows Rift without Pride.
    ''' </summary>
    Private Sub pride()
        If chk_ASP.Checked = True Or chk_aph.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(4 Socket Polearms)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Pride" & Environment.NewLine
            txtDISPLAY.Text &= "[CHAM][SUR][IO][LO]" & Environment.NewLine
            txtDISPLAY.Text &= "25% Chance To Cast Level 17 Fire Wall When Struck" & Environment.NewLine
            ' The aura level range is fixed text, like the other ranges in this block.
            txtDISPLAY.Text &= "Level 16-20 Concentration Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text &= "260-300% Bonus To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text &= "+1-99% Damage To Demons" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 50-280 Lightning Damage" & Environment.NewLine
            txtDISPLAY.Text &= "20% Deadly Strike" & Environment.NewLine
            txtDISPLAY.Text &= "Hit Blinds Target" & Environment.NewLine
            txtDISPLAY.Text &= "Freezes Target +3" & Environment.NewLine
            txtDISPLAY.Text &= "+10 To Vitality" & Environment.NewLine
            txtDISPLAY.Text &= "Replenish Life +8" & Environment.NewLine
            txtDISPLAY.Text &= "1-185% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' PRIDE
    ''' <summary>
    ''' Follows the same two-branch pattern as spirit. chk_Shields and chk_WEAPONS are tested
    ''' independently, so ticking both appends two blocks under the same name, shield variant first.
    ''' </summary>
    Private Sub phoenix()
        If chk_Shields.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(4 Socket Weapons/Shields)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Pheonix" & Environment.NewLine
            txtDISPLAY.Text &= "[VEX][VEX][LO][JAH]" & Environment.NewLine
            txtDISPLAY.Text &= "100% Chance To Cast level 40 Blaze When You Level-up" & Environment.NewLine
            txtDISPLAY.Text &= "40% Chance To Cast Level 22 Firestorm On Striking" & Environment.NewLine
            ' This aura line appears in both branches. A change to it has to be made in each
            ' branch to keep the two listings in step.
            txtDISPLAY.Text &= "Level 10-15 Redemption Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text &= "+350-400 Defense Vs. Missile" & Environment.NewLine
            txtDISPLAY.Text &= "+350-400% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text &= "-28% To Enemy Fire Resistance" & Environment.NewLine
            txtDISPLAY.Text &= "+50 To Life" & Environment.NewLine
            txtDISPLAY.Text &= "+5% To Maximum Lightning Resist" & Environment.NewLine
            txtDISPLAY.Text &= "+10% To Maximum Fire Resist" & Environment.NewLine
            txtDISPLAY.Text &= "+15-21 Fire Absorb" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
        ' The weapon branch keeps the proc, aura, enhanced-damage, missile-defense and absorb
        ' lines, and adds defense-ignoring, mana-steal and deadly-strike lines in place of the
        ' shield branch's life and maximum-resist lines.
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(4 Socket Weapons/Shields)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Pheonix" & Environment.NewLine
            txtDISPLAY.Text &= "[VEX][VEX][LO][JAH]" & Environment.NewLine
            txtDISPLAY.Text &= "100% Chance To Cast level 40 Blaze When You Level-up" & Environment.NewLine
            txtDISPLAY.Text &= "40% Chance To Cast Level 22 Firestorm On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "Level 10-15 Redemption Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text &= "+350-400% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text &= "Ignores Target's Defense" & Environment.NewLine
            txtDISPLAY.Text &= "14% Mana Stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text &= "-28% To Enemy Fire Resistanc" & Environment.NewLine
            txtDISPLAY.Text &= "20% Deadly Strike" & Environment.NewLine
            txtDISPLAY.Text &= "+350-400 Defense Vs. Missile" & Environment.NewLine
            txtDISPLAY.Text &= "+15-21 Fire Absorb" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' PHOENIX
    ''' <summary>
    ''' Uses the same chk_ASP Or chk_aph test as pride, so the two always appear or are skipped
    ''' together, and both also pass rift's broader guard.
    ''' </summary>
    Private Sub obedience()
        If chk_ASP.Checked = True Or chk_aph.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(5 Socket Polearms)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Obedience" & Environment.NewLine
            txtDISPLAY.Text &= "[HEL][KO][THUL][ETH][FAL]" & Environment.NewLine
            ' Conditional triggers are written entirely in the display text. The form does no game
            ' logic; these are descriptive strings only.
            txtDISPLAY.Text &= "30% Chance To Cast Level 21 Enchant When You Kill An Enemy" & Environment.NewLine
            txtDISPLAY.Text &= "40% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text &= "+370% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text &= "-25% Target Defense" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 3-14 Cold Damage 3 Second Duration" & Environment.NewLine
            txtDISPLAY.Text &= "-25% To Enemy Fire Resistance" & Environment.NewLine
            txtDISPLAY.Text &= "40% Chance of Crushing Blow" & Environment.NewLine
            txtDISPLAY.Text &= "+200-300 Defense" & Environment.NewLine
            txtDISPLAY.Text &= "+10 To Strength" & Environment.NewLine
            txtDISPLAY.Text &= "+10 To Dexterity" & Environment.NewLine
            txtDISPLAY.Text &= "All Resistances +20-30" & Environment.NewLine
            txtDISPLAY.Text &= "Requirements -20%" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' OBEDIENCE
    ''' <summary>
    ''' Guarded by chk_SAM alone, which no other sub here tests. This block's visibility is
    ''' independent of the other selections.
    ''' </summary>
    Private Sub oath()
        If chk_SAM.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(4 Socket Swords/Axes/Maces)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Oath" & Environment.NewLine
            txtDISPLAY.Text &= "[SHAEL][PUL][MAL][LUM]" & Environment.NewLine
            txtDISPLAY.Text &= "30% Chance To Cast Level 20 Bone Spirit On Striking" & Environment.NewLine
            ' Single-word properties like this are shown as their own line, with no value
            ' attached.
            txtDISPLAY.Text &= "Indestructible" & Environment.NewLine
            txtDISPLAY.Text &= "+50% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text &= "+210-340% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text &= "+75% Damage To Demons" & Environment.NewLine
            txtDISPLAY.Text &= "+100 To Attack Rating Against Demons" & Environment.NewLine
            txtDISPLAY.Text &= "Prevent Monster Heal" & Environment.NewLine
            txtDISPLAY.Text &= "+10 To Energy" & Environment.NewLine
            txtDISPLAY.Text &= "+10-15 Magic Absorb" & Environment.NewLine
            ' The skill lines at the end are plain text lines with no special handling. The
            ' separator still comes last, as in every block.
            txtDISPLAY.Text &= "Level 16 Heart Of Wolverine" & Environment.NewLine
            txtDISPLAY.Text &= "Level 17 Iron Golem" & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' OATH
    ''' <summary>
    ''' Six boxes are combined with Or, so one Lawbringer block is appended when any of them is
    ''' ticked. For example, chk_swords and chk_AH together give one entry, not two. chk_aph also
    ''' opens rift, pride and obedience, so ticking only chk_aph lets all four append when they are
    ''' called.
    ''' </summary>
    Private Sub lawbringer()
        If chk_swords.Checked = True Or chk_SCEPTERS.Checked = True Or chk_ASH.Checked = True Or chk_aph.Checked = True Or chk_CHM.Checked = True Or chk_AH.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(3 Socket Swords/Hammers/Scepters)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Lawbringer" & Environment.NewLine
            txtDISPLAY.Text &= "[AMN][LEM][KO]" & Environment.NewLine
            txtDISPLAY.Text &= "20% Chance To Cast Level 15 Decrepify On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "Level 16-18 Sanctuary Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text &= "-50% Target Defense" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 150-210 Fire Damage" & Environment.NewLine
            txtDISPLAY.Text &= "Adds 130-180 Cold Damage" & Environment.NewLine
            txtDISPLAY.Text &= "7% Life Stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text &= "Slain Monsters Rest In Peace" & Environment.NewLine
            txtDISPLAY.Text &= "+200-250 Defense Vs. Missile" & Environment.NewLine
            txtDISPLAY.Text &= "+10 To Dexterity" & Environment.NewLine
            ' As with the other trailing-space literals, the space before the line break is kept
            ' in the displayed text.
            txtDISPLAY.Text &= "75% Extra Gold From Monsters " & Environment.NewLine
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' LAWBRINGER
    ''' <summary>
    ''' Guarded by chk_ASH alone. chk_ASH is also one of lawbringer's six boxes, so ticking only
    ''' chk_ASH makes both Lawbringer and Last Wish append when each is called.
    ''' </summary>
    Private Sub lastwish()
        If chk_ASH.Checked = True Then
            txtDISPLAY.Text &= Environment.NewLine
            txtDISPLAY.Text &= "(6 Socket Swords/Hammers/Axes)" & Environment.NewLine
            txtDISPLAY.Text &= "*****1.10+ Ladder Only*****" & Environment.NewLine
            txtDISPLAY.Text &= "Last Wish" & Environment.NewLine
            ' Six runes match the six-socket header above. The bracketed list is static, and
            ' nothing compares it with the header's count.
            txtDISPLAY.Text &= "[JAH][MAL][JAH][SUR][JAH][BER]" & Environment.NewLine
            txtDISPLAY.Text &= "6% Chance To Cast Level 11 Fade When Struck" & Environment.NewLine
            txtDISPLAY.Text &= "10% Chance To Cast Level 18 Life Tap On Striking" & Environment.NewLine
            txtDISPLAY.Text &= "20% Chance To Cast Level 20 Charged Bolt On Attack" & Environment.NewLine
            txtDISPLAY.Text &= "Level 17 Might Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text &= "+330-375% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text &= "Ignore Target's Defense" & Environment.NewLine
            txtDISPLAY.Text &= "60-70% Chance of Crushing" & Environment.NewLine
            txtDISPLAY.Text &= "Prevent Monster Heal" & Environment.NewLine
            txtDISPLAY.Text &= "Hit Blinds Target" & Environment.NewLine
            ' The level-dependent range is explained inside the string itself, in parentheses. The
            ' form does not compute it from any character level.
            txtDISPLAY.Text &= "0.5-49.5% Chance of Getting Magic Items (Based on Char Level)" & Environment.NewLine
            ' Closing separator for the last block in this file. It also keeps any text appended
            ' later from running into this entry.
            txtDISPLAY.Text &= "--------------------------" & Environment.NewLine
        End If
    End Sub    ' LASTWISH

End Class
