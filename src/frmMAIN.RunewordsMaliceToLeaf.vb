Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends the Malice block only when chk_MELEE is ticked. Like every recipe sub here, it adds
    ''' to txtDISPLAY.Text rather than replacing it, so calling it twice without clearing the box
    ''' lists the recipe twice.
    ''' </summary>
    Private Sub malice()
        ' The test reads the box at the moment of the call, not when it was ticked; if chk_MELEE
        ' is clear the sub returns having touched nothing, so an unticked category adds no blank
        ' line and no separator.
        If chk_MELEE.Checked = True Then
            ' Each assignment copies the whole existing text plus one new line back into the box
            ' and raises TextChanged. The Malice block has 13 such assignments, so the box is
            ' rewritten 13 times for this one recipe.
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            ' The header line is the only place the socket count and item type appear, so each
            ' block should keep it first after the blank line.
            txtDISPLAY.Text = txtDISPLAY.Text & "(3 Socket Melee Weapons)" & Environment.NewLine
            ' The recipe name comes second, between the socket header and the rune line; Fury also
            ' writes "(3 Socket Melee Weapons)", so this name line is what tells the two 3-socket
            ' melee blocks apart in the listing.
            txtDISPLAY.Text = txtDISPLAY.Text & "Malice" & Environment.NewLine
            ' Runes are listed in the order they go into the sockets, and their count matches the
            ' socket count in the header: three runes under "(3 Socket ...)".
            txtDISPLAY.Text = txtDISPLAY.Text & "[ITH] [EL] [ETH]" & Environment.NewLine
            ' The eight bonus lines that follow are each written by their own assignment in the
            ' order shown, so reordering the statements reorders the listing; nothing sorts or
            ' groups them afterwards.
            txtDISPLAY.Text = txtDISPLAY.Text & "+33% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+9 To Maximum Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "100% Chance Of Open Wounds" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "-25% Target Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "-100 To Monster Defense Per Hit" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Prevent Monster Heal" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+50 To Attack Rating" & Environment.NewLine
            ' Each string is appended exactly as typed, spacing and case included, because the
            ' text is joined with & and passes through no formatting call.
            txtDISPLAY.Text = txtDISPLAY.Text & "Drain Life -5" & Environment.NewLine
            ' Every block opens with a blank line and closes with this dashed line, so
            ' neighbouring recipes stay apart however many boxes are ticked.
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Shares chk_Armour with stealth and smoke, so ticking body armour can add three blocks.
    ''' </summary>
    Private Sub lionheart()
        ' With chk_Armour ticked, this block plus Stealth and Smoke give three blocks: 13 + 13 +
        ' 12 = 38 assignments, with three blank opening lines and three dashed closers, in
        ' whatever order the subs are called.
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "LionHeart" & Environment.NewLine
            ' HEL, LUM and FAL are written as one string, so the three bracketed tags always stay
            ' together on a single line.
            txtDISPLAY.Text = txtDISPLAY.Text & "[HEL] [LUM] [FAL]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+20% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Requirements -15%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+25 To Strength" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+10 To Energy" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+20 To Vitality" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+15 To Dexterity" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+50 To Life" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "All resistances +30%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Reads chk_SAS. Its header names swords and scepters, while steel reads chk_SAM.
    ''' </summary>
    Private Sub kingsgrace()
        ' Only chk_SAS drives this block; ticking chk_SAM instead adds Steel but not Kings Grace,
        ' even though both headers mention swords.
        If chk_SAS.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(3 Socket Swords / Scepters)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Kings Grace" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[Amn] [RAL] [THUL]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+100% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+100% Damage Against Demons" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+50% Damage against Undead" & Environment.NewLine
            ' Damage ranges such as 5-30 are part of the literal text; nothing parses or adds
            ' them, so Kings Grace and Leaf can show the same fire range without sharing any
            ' value.
            txtDISPLAY.Text = txtDISPLAY.Text & "Adds 5-30 Fire Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Adds 3-14 Cold Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+150 To Attack Rating" & Environment.NewLine
            ' The demon and undead bonuses come in matched pairs, damage first and attack rating
            ' second, each pair member written as its own line.
            txtDISPLAY.Text = txtDISPLAY.Text & "+100 To Attack Rating Against Demons" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+100 to Attack Rating Against Undead" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "7% Life Stolen Per Hit" & Environment.NewLine
            ' Fourteen assignments make up this block: blank line, header, name, runes, nine bonus
            ' lines and this separator.
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Shares chk_MELEE with malice and strength. With melee ticked, all three blocks appear in the
    ''' order these subs are called.
    ''' </summary>
    Private Sub fury()
        ' Fury is the longest melee block at 15 assignments, so with chk_MELEE ticked Malice, Fury
        ' and Strength together rewrite the box 13 + 15 + 11 = 39 times.
        If chk_MELEE.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(3 Socket Melee Weapons)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Fury" & Environment.NewLine
            ' JAH, GUL and ETH fill the three sockets named in the header; ETH also appears in
            ' Malice, Zephyr, Stealth and Rhyme, but each block carries its own copy of the tag.
            txtDISPLAY.Text = txtDISPLAY.Text & "[JAH] [GUL] [ETH]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+209% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "40%% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Prevent Monster Heal" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "66% chance of open Wounds" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "33% chance of deadly Strike" & Environment.NewLine
            ' Ignore Targets Defense and -25% Targets Defense are separate lines; the sub does not
            ' merge bonuses or check them against each other.
            txtDISPLAY.Text = txtDISPLAY.Text & "Ignore Targets Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "-25% Targets Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "20% Bonus to Attack Rating" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "6% Life Stolen Per Hit" & Environment.NewLine
            ' Skill lines tagged with a class in parentheses are written the same way as any other
            ' bonus line.
            txtDISPLAY.Text = txtDISPLAY.Text & "+5 To Frenzy (Barba)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Reads chk_CHM, the box whose recipe header names clubs, hammers and maces.
    ''' </summary>
    Private Sub black()
        ' Black is the only block shown that is tied to chk_CHM, so ticking that box alone yields
        ' one recipe of 15 assignments.
        If chk_CHM.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(3 Socket Clubs/Hammers/Maces)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Black" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[THUL] [IO] [NEF]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+120% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "40% Chance Of Crushing Blow" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+200 To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Adds 3-14 Cold Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+10 To Vitality" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "19 Poison Damage over 2 Seconds" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "15% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Knockback" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Magic Damage Reduced By 2" & Environment.NewLine
            ' Charge counts sit in parentheses inside the text, the same way Smoke and Nadir show
            ' theirs; they are labels, not numbers the code reads.
            txtDISPLAY.Text = txtDISPLAY.Text & "Level 4 Corpse Explosion (12 charges)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Shares chk_Shields with Rhyme; the 3-socket and 2-socket shield recipes appear together.
    ''' </summary>
    Private Sub ancientspledge()
        ' With chk_Shields ticked, this 11-assignment block and Rhyme's 12 both appear; their
        ' headers differ only in the socket count, 3 here and 2 there.
        If chk_Shields.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(3 Socket Shields)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Ancients Pledge" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[RAL] [ORT] [TAL]" & Environment.NewLine
            ' Enhanced Defense comes first, then the four resistance lines in cold, fire,
            ' lightning, poison order, each a separate assignment.
            txtDISPLAY.Text = txtDISPLAY.Text & "+50% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Cold Resist +43%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Fire Resist +48%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Lightning Resist +48%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Poison Resist +48%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "10% Damage Taken Goes to Mana" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Zephyr is the only recipe shown for chk_MISSILE, so that box by itself adds a single
    ''' 2-socket block of 13 assignments.
    ''' </summary>
    Private Sub zephyr()
        If chk_MISSILE.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            ' Two runes follow, matching the 2-socket header.
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Missile)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Zephyr" & Environment.NewLine
            ' ORT also appears in the rune lines of Ancients Pledge and Lore, but every block
            ' writes its tags independently, so editing one leaves the others unchanged.
            txtDISPLAY.Text = txtDISPLAY.Text & "[ORT] [ETH]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+33% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+66 To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Adds 1-50 Lightning Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "-25% Target Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+25% Faster Run/Walk" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+25 Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+25% Increased Attack Speed" & Environment.NewLine
            ' The proc chance, skill level and trigger are all inside one literal line, so
            ' changing any of them means editing this string.
            txtDISPLAY.Text = txtDISPLAY.Text & "7% Chance To Cast Level 1 Twister When Hit" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Reads chk_WANDS, the only box shown for wands; White is its only recipe here, with 14
    ''' assignments.
    ''' </summary>
    Private Sub white()
        ' Lines marked (Necro) are display text only; nothing here filters recipes by character
        ' class.
        If chk_WANDS.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Wands)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "White" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[DOL] [IO]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Hit Causes Monster to Flee 25%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+10 to Vitality" & Environment.NewLine
            ' The four (Necro) skill lines are kept together between the vitality line and the
            ' magic damage reduction line, in the order written.
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Poison and Bone Spells (Necro)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Bone Armour (Necro)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+2 To Bone Spear (Necro)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+4 To Skeleton Mastery (Necro)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Magic Damage Reduced By 4" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "20% Faster Cast Rate" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+13 To Mana" & Environment.NewLine
            ' The blank source line before End If changes nothing in the output; this dashed
            ' separator is the last text the block appends.
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine

        End If
    End Sub
    ''' <summary>
    ''' Melee weapons get both 3-socket and 2-socket recipes under the same box; only the header
    ''' tells them apart.
    ''' </summary>
    Private Sub strength()
        ' Strength has 11 assignments, the shortest of the three melee blocks, with six bonus
        ' lines between the rune line and the separator.
        If chk_MELEE.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Melee Weapons)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Strength" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[AMN] [TIR]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "35% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "25% Chance of Crushing Blow" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "7% Life stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+2 To Mana Per Kill" & Environment.NewLine
            ' +20 To Strength is display text only; nothing in these subs adds it to a stat or a
            ' running total.
            txtDISPLAY.Text = txtDISPLAY.Text & "+20 To Strength" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+10 Vitality" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Reads chk_SAM. Its header lists swords, axes and maces, so a maintainer matching boxes to
    ''' recipes should go by the checkbox used, not the header text.
    ''' </summary>
    Private Sub steel()
        If chk_SAM.Checked = True Then
            ' Steel produces 13 assignments: blank line, header, name, runes, eight bonus lines
            ' and the separator.
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Swords/Axes/Maces)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Steel" & Environment.NewLine
            ' EL also appears in Malice, and TIR in Strength, Nadir and Leaf, each written as its
            ' own literal rather than taken from a shared value.
            txtDISPLAY.Text = txtDISPLAY.Text & "[TIR] [EL]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "20% Enhanced Damage" & Environment.NewLine
            ' Minimum and maximum damage are separate lines, each +3, written one after the other
            ' rather than as a range.
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Minimum Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Maximum Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+50 to Attack Rating" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "50% Chance of open Wounds" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "25% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+2 To Mana After Each Kill" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+1 to light Radius" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Stealth and Smoke both write the header (2 Socket Body Armour), so the name line right after
    ''' it is what tells the two blocks apart.
    ''' </summary>
    Private Sub stealth()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Stealth" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[TAL] [ETH]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Magic Damage Reduced by 3" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+6 To Dexterity" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+15 to Maximum Stamina" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Poison Resist +30%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Regenerate Mana 15%" & Environment.NewLine
            ' Faster Run, Faster Cast Rate and Faster Hit Recovery are three separate lines, even
            ' though each carries 25%.
            txtDISPLAY.Text = txtDISPLAY.Text & "25% Faster Run" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "25% Faster Cast Rate" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "25% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' chk_Armour cannot show Smoke without also showing Lionheart and Stealth when all three subs
    ''' are called, since each of them tests the same box.
    ''' </summary>
    Private Sub smoke()
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Smoke" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[NEF] [LUM]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+75% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+280% Defense Vs Missile" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "All Resitances +50%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "20% Faster Hit Recovery" & Environment.NewLine
            ' The level and the charge count are literal text; nothing here tracks or decrements
            ' charges.
            txtDISPLAY.Text = txtDISPLAY.Text & "Level 6 Weaken (18 Charges)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+10 To Energy" & Environment.NewLine
            ' Negative values such as -1 are typed into the string rather than computed, so the
            ' sign shown is whatever the literal contains.
            txtDISPLAY.Text = txtDISPLAY.Text & "-1 To Light Radius" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Shares chk_Helms with Lore.
    ''' </summary>
    Private Sub nadir()
        ' With chk_Helms ticked, Nadir's 13 assignments and Lore's 11 both run, each adding its
        ' own blank line, header and separator.
        If chk_Helms.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Helms)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Nadir" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[NEF] [TIR]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "50% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+10 defense" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+30 Defense Vs. Missile" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Level 13 Cloak of Shadows (9 Charges)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 to Mana after each kill" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+5 To Strength" & Environment.NewLine
            ' Nothing combines this -33% gold line with Rhyme's 50% one; each block is independent
            ' text, even when the helm and shield boxes are both ticked.
            txtDISPLAY.Text = txtDISPLAY.Text & "-33% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "-3 To light Radius" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Rhyme is the 2-socket shield recipe that shares chk_Shields with Ancients Pledge; it writes
    ''' 12 assignments, with SHAEL and ETH as its two runes.
    ''' </summary>
    Private Sub Rhyme()
        If chk_Shields.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Shields)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Rhyme" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[SHAEL] [ETH]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "20% Increased Chance of Blocking" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "40% Faster Block Rate" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "All Resistances +25%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Regenerate Mana 15%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Cannot be Frozen" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "50% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "25% Better Chance Of Getting Magic Items" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Lore is the second chk_Helms recipe; both helm blocks carry the identical header (2 Socket
    ''' Helms), so only the name line separates them.
    ''' </summary>
    Private Sub Lore()
        If chk_Helms.Checked = True Then
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Helms)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Lore" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[ORT] [SOL]" & Environment.NewLine
            ' +1 To All Skill Levels comes before the energy and mana lines purely because of
            ' statement order.
            txtDISPLAY.Text = txtDISPLAY.Text & "+1 To All Skill Levels" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+10 Energy" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+2 Mana After Each Kill" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Lightning Resist +30%" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Damage Reduced by 7" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+2 To Light Radius" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Reads chk_STAVE, the only box shown whose recipe is written for staves.
    ''' </summary>
    Private Sub leaf()
        If chk_STAVE.Checked = True Then
            ' Leaf writes 12 assignments; its three single-skill lines follow the +3 To Fire
            ' Skills line in the order written.
            txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "(2 Socket Staves)" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Leaf" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "[TIR] [RAL]" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Adds 5-30 Fire Damage" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Fire Skills" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Firebolt" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Inferno" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+3 To Warmth" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "+2 To Mana After Each Kill" & Environment.NewLine
            txtDISPLAY.Text = txtDISPLAY.Text & "Cold Resist +33%" & Environment.NewLine
            ' Leaf also ends with the separator and its newline, so whatever is appended after it
            ' begins on a fresh line after the dashes.
            txtDISPLAY.Text = txtDISPLAY.Text & "--------------------------" & Environment.NewLine
        End If
    End Sub


    ''' <summary>
    ''' CheckedChanged fires on unticking as well as ticking, so calc() runs on every change of
    ''' state.
    ''' </summary>
    Private Sub chk_SA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_SA.CheckedChanged
        ' sender and e are ignored and calc() takes no arguments, so the handler passes on nothing
        ' about which box changed or what its new state is.
        calc()
    End Sub

    ''' <summary>
    ''' Same handling as chk_SA: every change of this box goes through calc().
    ''' </summary>
    Private Sub chk_ASP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_ASP.CheckedChanged
        ' Ticking and then unticking chk_ASP raises two CheckedChanged events and so two calc()
        ' calls, one for each state.
        calc()
    End Sub

    ''' <summary>
    ''' Neither sender nor e is read, so the handler opens the same address whichever part of the
    ''' link is clicked.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' explorer.exe passes the address to the Windows shell, which opens it in the default
        ' browser. Wait is False, so Shell returns at once and the -1 timeout is never applied.
        Shell("explorer.exe " + "http://runecalc.example", CType(7, AppWinStyle), False, -1)
    End Sub

    ''' <summary>
    ''' Unlike the recipe subs, this one checks no box and writes no socket header or dashed line.
    ''' Every call appends a blank line and the name.
    ''' </summary>
    Private Sub destruc()
        ' Nothing is appended after the name, so the next block's opening blank line comes
        ' straight after it, leaving exactly one blank line between Destruction and that block's
        ' header.
        txtDISPLAY.Text = txtDISPLAY.Text & Environment.NewLine
        txtDISPLAY.Text = txtDISPLAY.Text & "Destruction" & Environment.NewLine
    End Sub

    ''' <summary>
    ''' The Load handler has an empty body, so opening the form appends nothing to txtDISPLAY and
    ''' calls none of the recipe subs.
    ''' </summary>
    Private Sub frmMAIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

End Class
