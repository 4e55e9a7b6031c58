' Builds a text listing of item recipes on the form. Each Private Sub appends one fixed block to
' txtDISPLAY.Text when the check box it tests is ticked, and leaves the text untouched when it is
' not. The methods share no state except txtDISPLAY and those check boxes. As a result, the order
' in which a caller invokes them is the order the blocks appear, and nothing here clears the text
' box beforehand. Blocks follow a common layout: an empty line, a parenthesized socket and
' item-class header, the name, a bracketed line of tokens, property lines, and a dashed separator.
' Several methods test the same box, so one ticked box can add several blocks in a single pass.
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends the Wind block when chk_MELEE is ticked. Eternity tests the same box, so ticking it
    ''' produces both blocks, in the order the caller invoked the two methods. Each += reads the
    ''' whole current Text, concatenates one piece and writes the result back, so the cost of each
    ''' append grows with what is already shown. Any TextChanged handler on txtDISPLAY runs once per
    ''' append, 15 times for this block.
    ''' </summary>
    Private Sub wind()
        'WIND: Melee Weapons -- 2 Socket
        If chk_MELEE.Checked = True Then
            ' Every block ends with NewLine after its dashes, so this leading break yields a blank
            ' line between blocks. On an empty box it makes the first displayed line empty. If the
            ' box holds text without a trailing break, this break only ends that text's line.
            txtDISPLAY.Text += Environment.NewLine
            ' The socket count and item class in the header are literal text and are not computed
            ' from anything. Changing them means editing this string. Filtering happens only
            ' through the check box tested above.
            txtDISPLAY.Text += "(2 Socket Melee Weapons)" & Environment.NewLine
            txtDISPLAY.Text += "Wind" & Environment.NewLine
            ' One bracketed line follows the name in each block and is written as a single string.
            ' Adding or removing a token means editing the literal, and no other line depends on
            ' it.
            txtDISPLAY.Text += "[SUR] [EL]" & Environment.NewLine
            txtDISPLAY.Text += "10% Chance To Cast Level 9 Tornado On Striking" & Environment.NewLine
            txtDISPLAY.Text += "+20% Faster Run/Walk" & Environment.NewLine
            txtDISPLAY.Text += "+40% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text += "+15% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text += "+120-160% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text += "-50% Target Defense" & Environment.NewLine
            txtDISPLAY.Text += "+50 To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text += "Hit Blinds Target" & Environment.NewLine
            txtDISPLAY.Text += "+1 To Light Radius" & Environment.NewLine
            ' The level and charge count are part of the literal and are not computed from
            ' anything.
            txtDISPLAY.Text += "Level 13 Twister (127 Charges)" & Environment.NewLine
            ' The dashed separator closes the block and ends with NewLine. That trailing break is
            ' what lets the next block's leading NewLine show as an empty line.
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If

    End Sub
    ''' <summary>
    ''' Appends the Stone block under chk_Armour. Prudence, gloom, enigma and duress test the same
    ''' box, so one tick can add all five armour blocks in a single pass.
    ''' </summary>
    Private Sub stone()
        'STONE: Armour -- 4 Socket
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            ' All five armour blocks use the "Body Armour" header and differ only in the socket
            ' count written into it (2, 3 or 4).
            txtDISPLAY.Text += "(4 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text += "Stone" & Environment.NewLine
            txtDISPLAY.Text += "[SHAEL] [UM] [PUL] [LUM]" & Environment.NewLine
            txtDISPLAY.Text += "+60% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text += "250-290% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text += "+300 Defense Vs Missile" & Environment.NewLine
            txtDISPLAY.Text += "+16 To Strength" & Environment.NewLine
            txtDISPLAY.Text += "+16 To Vitality" & Environment.NewLine
            txtDISPLAY.Text += "+10 To Energy" & Environment.NewLine
            txtDISPLAY.Text += "All Resistances +15" & Environment.NewLine
            txtDISPLAY.Text += "Level 16 Molten Boulder (80 Charges)" & Environment.NewLine
            txtDISPLAY.Text += "Level 16 Clay Golem (16 Charges)" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If

    End Sub
    ''' <summary>
    ''' Appends the Splendor block when chk_Shields is ticked. Sanctuary and exile test the same
    ''' box, and their headers give 2, 3 and 4 sockets respectively as fixed text.
    ''' </summary>
    Private Sub splendor()
        'SPLENDOR: Shields -- 2 Socket
        If chk_Shields.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(2 Socket Shields)" & Environment.NewLine
            txtDISPLAY.Text += "Splendor" & Environment.NewLine
            ' Only the bracketed line and the properties that follow set this block apart from the
            ' other shield blocks. The header and separator follow the shared pattern.
            txtDISPLAY.Text += "[ETH] [LUM]" & Environment.NewLine
            txtDISPLAY.Text += "+1 To All Skills" & Environment.NewLine
            txtDISPLAY.Text += "+10% Faster Cast Rate" & Environment.NewLine
            txtDISPLAY.Text += "+20% Faster Block Rate" & Environment.NewLine
            txtDISPLAY.Text += "+60-100% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text += "+10 To Energy" & Environment.NewLine
            txtDISPLAY.Text += "Regenerate Mana 15%" & Environment.NewLine
            txtDISPLAY.Text += "50% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text += "20% Better Chance of Getting Magic Items" & Environment.NewLine
            txtDISPLAY.Text += "+3 To Light Radius" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If


    End Sub
    ''' <summary>
    ''' Appends the Sanctuary block under chk_Shields. With the box unticked the method returns
    ''' without touching the text, so calling it is harmless either way.
    ''' </summary>
    Private Sub sanctuary()
        'SANCTUARY: Shields -- 3 Socket
        If chk_Shields.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Shields)" & Environment.NewLine
            txtDISPLAY.Text += "Sanctuary" & Environment.NewLine
            txtDISPLAY.Text += "[KO] [KO] [MAL]" & Environment.NewLine
            txtDISPLAY.Text += "+20% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text += "+20% Faster Block Rate" & Environment.NewLine
            txtDISPLAY.Text += "20% Increased Chance of Blocking" & Environment.NewLine
            txtDISPLAY.Text += "+130-160% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text += "+250 Defense VS Missile" & Environment.NewLine
            txtDISPLAY.Text += "+20 To Dexterity" & Environment.NewLine
            ' The range is kept as display text and is never parsed or checked.
            txtDISPLAY.Text += "All Resistances +50-70" & Environment.NewLine
            txtDISPLAY.Text += "Magic Damage Reduced By 7" & Environment.NewLine
            txtDISPLAY.Text += "Level 12 Slow Missiles (60 Charges)" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If

    End Sub
    ''' <summary>
    ''' Appends the Prudence block when chk_Armour is ticked, following the same blank-line, header,
    ''' name, tokens, properties and dashes order as the other blocks.
    ''' </summary>
    Private Sub prudence()
        'PRUDENCE: Armour -- 2 Socket 
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(2 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text += "Prudence" & Environment.NewLine
            txtDISPLAY.Text += "[MAL] [TIR]" & Environment.NewLine
            txtDISPLAY.Text += "+25% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text += "140%-170% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text += "All Resistances +25-35" & Environment.NewLine
            txtDISPLAY.Text += "Damage Reduced By 3" & Environment.NewLine
            txtDISPLAY.Text += "Magic Damage Reduced By 17" & Environment.NewLine
            txtDISPLAY.Text += "+2 To mana After Each Kill" & Environment.NewLine
            txtDISPLAY.Text += "+1 To Light Radius" & Environment.NewLine
            txtDISPLAY.Text += "Repairs Durabilty 1 in 4 Seconds" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine

        End If
    End Sub
    ''' <summary>
    ''' Appends the Passion block under chk_WEAPONS, which handofjustice also tests. Both blocks
    ''' carry the same "(4 Socket Weapons)" header, and only the name line below tells them apart.
    ''' </summary>
    Private Sub passion()
        'PASSION: Any Weapon -- 4 Sockets
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Weapons)" & Environment.NewLine
            txtDISPLAY.Text += "Passion" & Environment.NewLine
            txtDISPLAY.Text += "[DOL] [ORT] [ELD] [LEM]" & Environment.NewLine
            txtDISPLAY.Text += "+25% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text += "+160-210% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text += "50-80% Bonus To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text += "+75% Damage To Undead" & Environment.NewLine
            ' The trailing space inside the quotes is kept in the displayed line, before the line
            ' break.
            txtDISPLAY.Text += "+50 To Attack Rating " & Environment.NewLine
            txtDISPLAY.Text += "Adds 1-50 Lightning Damage" & Environment.NewLine
            txtDISPLAY.Text += "+1 To Beserk" & Environment.NewLine
            txtDISPLAY.Text += "+1 To Zeal" & Environment.NewLine
            txtDISPLAY.Text += "Hit Blinds Target +10" & Environment.NewLine
            txtDISPLAY.Text += "Hit Causes Monster To Flee 25%" & Environment.NewLine
            txtDISPLAY.Text += "75% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text += "Level 3 Heart of the Wolverine" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine

        End If

    End Sub
    ''' <summary>
    ''' Appends the Kingslayer block when chk_SA is ticked. No other method here tests chk_SA, so
    ''' that box controls this block alone.
    ''' </summary>
    Private Sub kingslayer()
        'KINGSLAYER: Swords/Axes(Non-Ethereal) -- 4 Sockets
        If chk_SA.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            ' The header text is all the display says about which weapons apply. The narrower
            ' condition noted in the comment above is not printed.
            txtDISPLAY.Text += "(4 Socket Swords/Axes)" & Environment.NewLine
            txtDISPLAY.Text += "Kingslayer" & Environment.NewLine
            txtDISPLAY.Text += "[MAL] [UM] [GUL] [FAL]" & Environment.NewLine
            txtDISPLAY.Text += "+30% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text += "230-270% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text += "-25% Target Defense" & Environment.NewLine
            txtDISPLAY.Text += "20% Bonus To Attack Rating" & Environment.NewLine
            txtDISPLAY.Text += "33% Chance of Crushing Blow" & Environment.NewLine
            txtDISPLAY.Text += "50% Chance of Open Wounds" & Environment.NewLine
            txtDISPLAY.Text += "+1 To Veneacne" & Environment.NewLine
            txtDISPLAY.Text += "Prevent Monster Heal" & Environment.NewLine
            txtDISPLAY.Text += "+10 To Strength" & Environment.NewLine
            txtDISPLAY.Text += "40% Extra Gold From Monsters" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine

        End If
    End Sub
    ''' <summary>
    ''' Appends the Heart Of The Oak block when chk_SM is ticked. No other method here tests that
    ''' box, so it controls this one block.
    ''' </summary>
    Private Sub heartoftheoak()
        'HEART OF THE OAK: Staves/Maces(Non-Ethereal) -- 4 Sockets
        If chk_SM.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Staves/Maces)" & Environment.NewLine
            txtDISPLAY.Text += "Heart Of The Oak" & Environment.NewLine
            txtDISPLAY.Text += "[KO] [VEX] [PUL] [THUL]" & Environment.NewLine
            txtDISPLAY.Text += "+3 To All Skills" & Environment.NewLine
            txtDISPLAY.Text += "40 Faster Cast Rate" & Environment.NewLine
            txtDISPLAY.Text += "+75% Damage To Demons" & Environment.NewLine
            txtDISPLAY.Text += "+100 To Attack Rating Vs Demons" & Environment.NewLine
            txtDISPLAY.Text += "Adds 3-14 Cold Damage" & Environment.NewLine
            txtDISPLAY.Text += "7% Mana Stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text += "+10 To Dexterity" & Environment.NewLine
            txtDISPLAY.Text += "Replenish Life +20" & Environment.NewLine
            txtDISPLAY.Text += "Increase Maximum Mana 15%" & Environment.NewLine
            txtDISPLAY.Text += "All Resistances +30-40" & Environment.NewLine
            ' The charge counts on this line and the next are literal text and are not computed
            ' from anything.
            txtDISPLAY.Text += "Level 4 Oak Sage (25 charges)" & Environment.NewLine
            txtDISPLAY.Text += "Level 14 Raven (60 Charges)" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine

        End If

    End Sub
    ''' <summary>
    ''' Appends the Hand Of Justice block under chk_WEAPONS. Together with passion, one tick on that
    ''' box adds two 4-socket weapon blocks.
    ''' </summary>
    Private Sub handofjustice()
        'HAND OF JUSTICE: Any Weapon -- 4 Sockets
        If chk_WEAPONS.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Weapons)" & Environment.NewLine
            txtDISPLAY.Text += "Hand Of Justice" & Environment.NewLine
            txtDISPLAY.Text += "[SUR] [CHAM] [AMN] [LO]" & Environment.NewLine
            ' The trigger lines at the top of this block, like every property line, are literal
            ' strings written one per append. Reordering lines changes only the display order.
            txtDISPLAY.Text += "100% Chance to Cast Level 36 Blaze When You Level Up" & Environment.NewLine
            txtDISPLAY.Text += "100% Chance To Case Level 48 Meteor When You Die" & Environment.NewLine
            txtDISPLAY.Text += "Level 16 Holy Fire Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text += "+33% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text += "+280-330% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text += "Ignore Targets Defense" & Environment.NewLine
            txtDISPLAY.Text += "7% Life Stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text += "-20% To Enemy Fire Resistance" & Environment.NewLine
            txtDISPLAY.Text += "20% Deadly Strike" & Environment.NewLine
            txtDISPLAY.Text += "Hit Blinds Target" & Environment.NewLine
            txtDISPLAY.Text += "Freezes Target +3" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine

        End If
    End Sub
    ''' <summary>
    ''' Appends the Gloom block when chk_Armour is ticked. Enigma and duress also use the "(3 Socket
    ''' Body Armour)" header, so three blocks with that same header appear when the box is ticked.
    ''' </summary>
    Private Sub gloom()
        'GLOOM: Armour -- 3 Socket
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text += "Gloom" & Environment.NewLine
            txtDISPLAY.Text += "[FAL] [UM] [PUL]" & Environment.NewLine
            txtDISPLAY.Text += "15% Chance to cast level 3 dim vision when struck" & Environment.NewLine
            txtDISPLAY.Text += "+10% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text += "+200-260% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text += "+10 To Strength" & Environment.NewLine
            txtDISPLAY.Text += "All Resistances +45" & Environment.NewLine
            txtDISPLAY.Text += "Half Freeze Duration" & Environment.NewLine
            txtDISPLAY.Text += "5% Damage Taken Goes to Mana" & Environment.NewLine
            ' A negative value is plain text here, and no sign handling is involved.
            txtDISPLAY.Text += "-3 To Light Radius" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Appends the Famine block when chk_AH is ticked. Doom tests chk_aph instead. VB names ignore
    ''' case, but these two differ by a letter, so they are separate controls and each gates its own
    ''' block.
    ''' </summary>
    Private Sub famine()
        'FAMINE: Axes/Hammers(Non-Ethereal) -- Four Sockets
        If chk_AH.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Axes/Hammers)" & Environment.NewLine
            txtDISPLAY.Text += "Famine" & Environment.NewLine
            txtDISPLAY.Text += "[FAL] [OHM] [ORT] [JAH]" & Environment.NewLine
            txtDISPLAY.Text += "+30% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text += "+320-370% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text += "Ignore Targets Defense" & Environment.NewLine
            ' The damage lines are fixed strings, and no arithmetic is done on these ranges.
            txtDISPLAY.Text += "Adds 180-200 Magic Damage" & Environment.NewLine
            txtDISPLAY.Text += "Adds 50-200 Fire Damage" & Environment.NewLine
            txtDISPLAY.Text += "Adds 51-250 Lightning Damage" & Environment.NewLine
            txtDISPLAY.Text += "Adds 500-200 Cold Damage" & Environment.NewLine
            txtDISPLAY.Text += "12% Life Stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text += "Prevent Monster Heal" & Environment.NewLine
            txtDISPLAY.Text += "+10 To Strength" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Appends the Exile block when chk_Shields is ticked, alongside splendor and sanctuary.
    ''' </summary>
    Private Sub exile()
        'EXILE: Shields -- Four Sockets - Paladin Shields
        If chk_Shields.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(4 Socket Paladin Shields)" & Environment.NewLine
            ' This extra restriction line sits between the header and the name, so this block has
            ' one more line before the name than the other blocks.
            txtDISPLAY.Text += "---Paladin Sheilds Only----" & Environment.NewLine
            txtDISPLAY.Text += "Exile" & Environment.NewLine
            txtDISPLAY.Text += "[VEX] [OHM] [IST] [DOL]" & Environment.NewLine
            txtDISPLAY.Text += "15% Chance to Cast LEvel 5 Life Tap on Striking" & Environment.NewLine
            txtDISPLAY.Text += "Level 13-16 Defiance Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text += "+2 To Offensive Auras (Paladin Only)" & Environment.NewLine
            txtDISPLAY.Text += "+30% Faster Block Rate" & Environment.NewLine
            txtDISPLAY.Text += "Freezes Target" & Environment.NewLine
            txtDISPLAY.Text += "+220-260% Enhanced Defense" & Environment.NewLine
            txtDISPLAY.Text += "Replenish Life +7" & Environment.NewLine
            txtDISPLAY.Text += "+5% To Maximum Cold Resist" & Environment.NewLine
            txtDISPLAY.Text += "+5% To Maximum Fire Resist" & Environment.NewLine
            txtDISPLAY.Text += "25% Better Chance Of Getting Magic Items" & Environment.NewLine
            txtDISPLAY.Text += "Repairs 1 Durability every 4 Seconds" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Appends the Eternity block when chk_MELEE is ticked, following wind's block or preceding it
    ''' depending on call order. Its header reads "Melee Weapon" in the singular, while wind's reads
    ''' "Melee Weapons".
    ''' </summary>
    Private Sub eternity()
        'ETERNITY: Any Melee(Non-ethereal) -- 5 Sockets
        If chk_MELEE.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(5 Socket Melee Weapon)" & Environment.NewLine
            txtDISPLAY.Text += "Eternity" & Environment.NewLine
            txtDISPLAY.Text += "[AMN] [BER] [IST] [SOL] [SUR]" & Environment.NewLine
            ' Single-word property lines are appended the same way as the numeric ones, each as
            ' its own line.
            txtDISPLAY.Text += "Indestructible" & Environment.NewLine
            txtDISPLAY.Text += "+260-310% Enhanced Damage" & Environment.NewLine
            txtDISPLAY.Text += "+9 To minimum Damage" & Environment.NewLine
            txtDISPLAY.Text += "7% Life Stolen Per Hit" & Environment.NewLine
            txtDISPLAY.Text += "20% Chance of Crushing Blow" & Environment.NewLine
            txtDISPLAY.Text += "Hit Blinds Target" & Environment.NewLine
            txtDISPLAY.Text += "Slows target By 33%" & Environment.NewLine
            txtDISPLAY.Text += "Regenerate Mana 16%" & Environment.NewLine
            txtDISPLAY.Text += "Replenish Life +16" & Environment.NewLine
            txtDISPLAY.Text += "Cannot Be Frozen" & Environment.NewLine
            txtDISPLAY.Text += "30% Better Chance of Getting Magic Items" & Environment.NewLine
            txtDISPLAY.Text += "Level 8 Revive (88 Charges)" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If
    End Sub
    ''' <summary>
    ''' Appends the Enigma block under chk_Armour, with the same header text as gloom and duress.
    ''' </summary>
    Private Sub enigma()
        'ENIGMA: Armour -- 3 Socket
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text += "Enigma" & Environment.NewLine
            txtDISPLAY.Text += "[JAH] [ITH] [BER]" & Environment.NewLine
            txtDISPLAY.Text += "+2 To All Skinns" & Environment.NewLine
            txtDISPLAY.Text += "+45% Faster Run/Walk" & Environment.NewLine
            txtDISPLAY.Text += "+1 To Teleport" & Environment.NewLine
            txtDISPLAY.Text += "+750-775 Defense" & Environment.NewLine
            ' The range and its dependency on character level appear only as text, and no level is
            ' read or computed.
            txtDISPLAY.Text += "+0-75 Strength (Based on Char Level)" & Environment.NewLine
            txtDISPLAY.Text += "Increase Maximum Life 5%" & Environment.NewLine
            txtDISPLAY.Text += "Damage Reduced by 8%" & Environment.NewLine
            txtDISPLAY.Text += "+14 Life After Each Kill" & Environment.NewLine
            txtDISPLAY.Text += "15% Damage Taken gies to Mana" & Environment.NewLine
            txtDISPLAY.Text += "+1-99% Better Chance of Magic items (based oh Char level)" & Environment.NewLine
            ' This bare NewLine leaves an empty line just above the dashes, which the other blocks
            ' do not have. With two more blocks after it, the gap is visible between Enigma's last
            ' property and its separator.
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine
        End If

    End Sub
    ''' <summary>
    ''' Appends the Duress block when chk_Armour is ticked. The resistances are written as four
    ''' separate lines rather than one combined line.
    ''' </summary>
    Private Sub duress()
        'DURESS: Armour -- 3 Socket
        If chk_Armour.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(3 Socket Body Armour)" & Environment.NewLine
            txtDISPLAY.Text += "Duress" & Environment.NewLine
            txtDISPLAY.Text += "[SHAEL] [UM] [THUL]" & Environment.NewLine
            txtDISPLAY.Text += "+40% Faster Hit Recovery" & Environment.NewLine
            txtDISPLAY.Text += "+10-20% Enhanced Damage (varies)" & Environment.NewLine
            ' The duration and difficulty note are part of the display string and are not computed
            ' from anything.
            txtDISPLAY.Text += "Adds 37-133 Cold Damage 2 sec. Duration (Normal)" & Environment.NewLine
            txtDISPLAY.Text += "15% Chance of Crushing Blow" & Environment.NewLine
            txtDISPLAY.Text += "33% Chance of Open Wounds" & Environment.NewLine
            txtDISPLAY.Text += "+150-200% Enhanced Defense (varies)" & Environment.NewLine
            txtDISPLAY.Text += "-20% Slower Stamina Drain" & Environment.NewLine
            txtDISPLAY.Text += "Cold Resist +45%" & Environment.NewLine
            txtDISPLAY.Text += "Lightning Resist +15%" & Environment.NewLine
            txtDISPLAY.Text += "Fire Resist +15%" & Environment.NewLine
            txtDISPLAY.Text += "Poison Resist +15%" & Environment.NewLine
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine

        End If
    End Sub
    ''' <summary>
    ''' Appends the Doom block when chk_aph is ticked. It is the only method here that tests that
    ''' box, and its header names three item classes in one string.
    ''' </summary>
    Private Sub doom()
        'DOOM: Axes/Hammers/PolarAxe/LochaberAxe/BillHook(Non-Ethereal) -- 5 Sockets
        If chk_aph.Checked = True Then
            txtDISPLAY.Text += Environment.NewLine
            txtDISPLAY.Text += "(5 Socket Axes/Polearms/Hammers)" & Environment.NewLine
            txtDISPLAY.Text += "Doom" & Environment.NewLine
            txtDISPLAY.Text += "[HEL] [OHM] [UM] [LO] [CHAM]" & Environment.NewLine
            txtDISPLAY.Text += "5% Chance To Cast Level 18 Volcano On Striking" & Environment.NewLine
            txtDISPLAY.Text += "Level 12 Holy Freeze Aura When Equipped" & Environment.NewLine
            txtDISPLAY.Text += "+2 To All Skills" & Environment.NewLine
            txtDISPLAY.Text += "+45% Increased Attack Speed" & Environment.NewLine
            txtDISPLAY.Text += "+330-370% Enhanced Damage (varies)" & Environment.NewLine
            ' The parentheses and minus sign belong to the displayed text and are not computed
            ' from anything.
            txtDISPLAY.Text += "-(40-60)% To Enemy Cold Resistance (varies)" & Environment.NewLine
            txtDISPLAY.Text += "20% Deadly Strike" & Environment.NewLine
            txtDISPLAY.Text += "25% Chance of Open Wounds" & Environment.NewLine
            txtDISPLAY.Text += "Prevent Monster Heal" & Environment.NewLine
            txtDISPLAY.Text += "Freezes(Target + 3)" & Environment.NewLine
            txtDISPLAY.Text += "Requirements(-20%)" & Environment.NewLine
            ' Like every block, this one closes with dashes plus NewLine, so a later append starts
            ' on a fresh line.
            txtDISPLAY.Text += "--------------------------" & Environment.NewLine

        End If
    End Sub
End Class
