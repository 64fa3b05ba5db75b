''' <summary>
''' Edits a table of 90 monsters whose stats live in many small binary files next to the program,
''' one file per stat, holding one value per monster in monster order. On load the form finds the
''' data folder, fills the monster list, reads each stat file into the parallel arrays below, and
''' selects monster 0. The arrays, indexed by curMons, are the state shared between the text boxes
''' and the files. Choosing another monster first copies the boxes back into the previous monster's
''' slot and then shows the new one; the save button does the same copy before rewriting the files.
''' Multi-byte values are stored low byte first, and each text box is clamped to its field's range
''' when it loses focus.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Arrays declared with this upper bound have 91 slots (0 to 90), but reading, saving and the
    ''' list use only indices 0 through 89.
    ''' </summary>
    Public Const CONST_Num_Monsters As Byte = 90
    ''' <summary>
    ''' Display names filled by AssignMonsterNames; index i here is also item i in editMonster.
    ''' </summary>
    Public MonName(CONST_Num_Monsters) As String
    Public monster_Name(CONST_Num_Monsters) As String
    Public sandboxDir As String
    ''' <summary>
    ''' Entry i of each stat array belongs to monster i, and the element type gives the width of
    ''' that stat in its file: Byte is 1 byte, UInt16 is 2 and UInt32 is 4 per monster.
    ''' </summary>
    Public monHP(CONST_Num_Monsters) As UInt16
    Public monAC(CONST_Num_Monsters) As Byte
    Public monSpd(CONST_Num_Monsters) As Byte
    Public monNumA(CONST_Num_Monsters) As Byte
    Public monDmgS(CONST_Num_Monsters) As Byte
    Public monDmgT(CONST_Num_Monsters) As Byte
    Public monDmgN(CONST_Num_Monsters) As Byte
    Public monAttP(CONST_Num_Monsters) As Byte
    Public monRang(CONST_Num_Monsters) As Byte
    Public monSpec(CONST_Num_Monsters) As Byte
    Public monHitB(CONST_Num_Monsters) As Byte
    Public monPhys(CONST_Num_Monsters) As Byte
    Public monFire(CONST_Num_Monsters) As Byte
    Public monCold(CONST_Num_Monsters) As Byte
    Public monElec(CONST_Num_Monsters) As Byte
    Public monAcid(CONST_Num_Monsters) As Byte
    Public monEner(CONST_Num_Monsters) As Byte
    Public monMagi(CONST_Num_Monsters) As Byte
    Public monExp(CONST_Num_Monsters) As UInt32
    Public monGold(CONST_Num_Monsters) As UInt32
    Public monGems(CONST_Num_Monsters) As UInt16
    Public monTrea(CONST_Num_Monsters) As Byte
    ''' <summary>
    ''' Slot whose values are currently in the text boxes; the selection handler still reads the old
    ''' value when it saves edits, before it moves this to the new selection.
    ''' </summary>
    Public curMons As Integer
    ''' <summary>
    ''' When True, a selection change does not copy the text boxes into the arrays; it is set around
    ''' the first selection at load.
    ''' </summary>
    Public ChangeDataLock As Boolean
    ''' <summary>
    ''' Set True by getDirectory's error path when the probe file cannot be opened; Form1_Load then
    ''' skips all loading.
    ''' </summary>
    Public skipAll As Boolean

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        skipAll = False
        ' getDirectory may show the error box and set skipAll, so it has to run before the check
        ' below.
        sandboxDir = getDirectory()
        If skipAll = False Then
            AssignMonsterNames()
            ReadAllData()
            ' The lock makes the SelectedIndexChanged event raised by the next line skip
            ' modifyCurrentMonster; without it the still-empty boxes would parse as 0 and
            ' overwrite monster 0's loaded stats before they are shown.
            ChangeDataLock = True
            editMonster.SelectedIndex = 0
            ChangeDataLock = False
        End If
    End Sub
    ''' <summary>
    ''' Parses with Val, which reads only the leading number ("12abc" gives 12, "abc" gives 0),
    ''' clamps first to the Byte range and then to minVal..maxVal. Example: "300" is above 255, so
    ''' the text is replaced by "255" before the second Val; "-5" becomes "0".
    ''' </summary>
    Function convertTextToByte(ByVal convertText As String, ByVal minVal As Byte, ByVal maxVal As Byte) As Byte
        Dim TestValue As Long, returnValue As Byte
        TestValue = Val(convertText)
        ' The text is replaced rather than the number so that the second Val never yields a value
        ' too large for the Byte assignment.
        If TestValue > Byte.MaxValue Then
            convertText = Byte.MaxValue.ToString
        End If
        If TestValue < 0 Then
            convertText = Byte.MinValue.ToString
        End If
        returnValue = Val(convertText)
        If returnValue < minVal Then
            returnValue = minVal
        End If
        If returnValue > maxVal Then
            returnValue = maxVal
        End If

        Return (returnValue)
    End Function
    ''' <summary>
    ''' Same two-stage clamp as convertTextToByte, using the UInt16 range: "70000" becomes "65535"
    ''' and a negative entry becomes 0.
    ''' </summary>
    Function convertTextToUShort(ByVal convertText As String, ByVal minVal As UShort, ByVal maxVal As UShort) As UShort
        Dim TestValue As Double, returnValue As UShort
        TestValue = Val(convertText)
        If TestValue > UInt16.MaxValue Then
            convertText = UInt16.MaxValue.ToString
        End If
        If TestValue < 0 Then
            convertText = UInt16.MinValue.ToString
        End If
        returnValue = Val(convertText)
        If returnValue < minVal Then
            returnValue = minVal
        End If
        If returnValue > maxVal Then
            returnValue = maxVal
        End If

        Return (returnValue)
    End Function
    ''' <summary>
    ''' Clamps to the UInt32 range, then to minVal..maxVal, which are Integer. With the Leave
    ''' handler's Int32.MaxValue, "3000000000" passes the first stage but is cut to 2147483647 at
    ''' the second.
    ''' </summary>
    Function convertTextToUInteger(ByVal convertText As String, ByVal minVal As Integer, ByVal maxVal As Integer) As Integer
        Dim TestValue As Double, returnValue As UInteger
        TestValue = Val(convertText)
        If TestValue > UInt32.MaxValue Then
            convertText = UInt32.MaxValue.ToString
        End If
        If TestValue < 0 Then
            convertText = UInt32.MinValue.ToString
        End If
        returnValue = Val(convertText)
        If returnValue < minVal Then
            returnValue = minVal
        End If
        If returnValue > maxVal Then
            returnValue = maxVal
        End If

        Return (returnValue)
    End Function
    ''' <summary>
    ''' Returns the program folder with a trailing backslash when the probe file d_55574.ccx opens
    ''' there. On failure it shows an error, hides the form, starts Timer1 and sets skipAll, then
    ''' resumes at directoryDone, so it still returns the program folder.
    ''' </summary>
    Function getDirectory() As String
        Dim tempPos As String
        tempPos = My.Application.Info.DirectoryPath
        tempPos += "\"
        getDirectory = tempPos
        On Error GoTo failedToFindMonFile
        ' Opening for input only tests that the file can be read; it is closed at once, and any
        ' error jumps to failedToFindMonFile.
        FileOpen(1, getDirectory + "\d_55574.ccx", OpenMode.Input, OpenAccess.Read)
        FileClose(1)
        Exit Function
tryagain:
        If Len(tempPos) > 30 Then
            If Mid(tempPos, Len(tempPos) - 29) = "\MM3-Monster-Editor\bin\Debug\" Then
                tempPos = Mid(tempPos, 1, Len(tempPos) - 29)
            End If
        End If
        tempPos += "Sandbox\"
        getDirectory = tempPos
directoryDone:
        Exit Function
failedToFindMonFile:
        MsgBox("The editor could not find the monster files needed." & vbCr & vbCr & _
               "Please place this editor in the directory where your individual MM3.CC files reside." & vbCr & _
               "Make sure that those files are in the d_#####.ccx format.", MsgBoxStyle.Critical, "MM3 Monster Editor- Startup error")

        Timer1.Enabled = True
        ' Opacity 0 keeps the form unseen until Timer1_Tick hides it and shows the about box
        ' instead.
        Me.Opacity = 0
        skipAll = True
        Resume directoryDone
    End Function

    ''' <summary>
    ''' Opens d_&lt;FileID&gt;.ccx in Binary mode on a free file number and returns that number to
    ''' the read and save helpers. The path comes from a new getDirectory call, so the probe file is
    ''' checked again on every open. Trim removes the leading space Str puts before positive
    ''' numbers: 3220 gives d_3220.ccx.
    ''' </summary>
    Function OpenFile(ByRef FileID As UInt16) As UInt16
        Dim FileNum As UInt16
        FileNum = FreeFile()

        FileOpen(FileNum, getDirectory() + "\d_" + Trim(Str(FileID)) + ".ccx", OpenMode.Binary)

        Return (FileNum)
    End Function

    Sub CloseFile(ByRef fileNum As Short)
        FileClose(fileNum)
    End Sub

    ''' <summary>
    ''' Reads numMons single bytes from the current position into data(0) onward; on a freshly
    ''' opened file that is the start, so byte i belongs to monster i.
    ''' </summary>
    Sub getByteDataFromFile(ByVal fileNum As Short, ByVal numMons As Byte, ByRef data() As Byte)
        Dim tempByte As Byte
        Dim tempLoop As Integer
        For tempLoop = 0 To numMons - 1
            FileGet(fileNum, tempByte)
            data(tempLoop) = tempByte
        Next
    End Sub
    ''' <summary>
    ''' Two bytes per monster, low byte first: bytes 44 and 1 give 44 + 256 × 1 = 300.
    ''' </summary>
    Sub getShortDataFromFile(ByVal fileNum As Short, ByVal numMons As Byte, ByRef data() As UInt16)
        Dim tempByte1 As Byte, tempByte2 As Byte
        Dim tempLoop As Integer
        For tempLoop = 0 To numMons - 1
            FileGet(fileNum, tempByte1)
            FileGet(fileNum, tempByte2)
            data(tempLoop) = tempByte1 + 256 * tempByte2
        Next
    End Sub
    ''' <summary>
    ''' Four bytes per monster, lowest first: bytes 112, 17, 1, 0 give 112 + 17 × 256 + 1 × 65536 =
    ''' 70000.
    ''' </summary>
    Sub getIntDataFromFile(ByVal fileNum As Short, ByVal numMons As Byte, ByRef data() As UInt32)
        Dim tempByte1 As Byte, tempByte2 As Byte, tempByte3 As Byte, tempByte4 As Byte
        Dim tempLoop As Integer
        For tempLoop = 0 To numMons - 1
            FileGet(fileNum, tempByte1)
            FileGet(fileNum, tempByte2)
            FileGet(fileNum, tempByte3)
            FileGet(fileNum, tempByte4)
            data(tempLoop) = tempByte1 + 256 * tempByte2 + 256 * 256 * tempByte3 + 256 * 256 * 256 * tempByte4
        Next
    End Sub

    ''' <summary>
    ''' Loads each stat array from its own file, opening and closing one file at a time. The helper
    ''' called for each file sets how many bytes each monster takes, so it has to match the array's
    ''' element type and the file's layout.
    ''' </summary>
    Sub ReadAllData()
        Dim tempFile As UInt16
        tempFile = OpenFile(55574)
        getShortDataFromFile(tempFile, CONST_Num_Monsters, monHP)
        CloseFile(tempFile)
        tempFile = OpenFile(63557)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monAC)
        CloseFile(tempFile)
        tempFile = OpenFile(23601)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monSpd)
        CloseFile(tempFile)
        tempFile = OpenFile(22898)
        getIntDataFromFile(tempFile, CONST_Num_Monsters, monExp)
        CloseFile(tempFile)
        tempFile = OpenFile(36402)
        getIntDataFromFile(tempFile, CONST_Num_Monsters, monGold)
        CloseFile(tempFile)
        tempFile = OpenFile(44194)
        getShortDataFromFile(tempFile, CONST_Num_Monsters, monGems)
        CloseFile(tempFile)
        tempFile = OpenFile(11976)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monTrea)
        CloseFile(tempFile)
        tempFile = OpenFile(12166)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monNumA)
        CloseFile(tempFile)
        tempFile = OpenFile(28240)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monDmgN)
        CloseFile(tempFile)
        tempFile = OpenFile(28320)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monDmgS)
        CloseFile(tempFile)
        tempFile = OpenFile(28336)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monDmgT)
        CloseFile(tempFile)
        tempFile = OpenFile(36912)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monAttP)
        CloseFile(tempFile)
        tempFile = OpenFile(19176)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monRang)
        CloseFile(tempFile)
        tempFile = OpenFile(44647)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monSpec)
        CloseFile(tempFile)
        tempFile = OpenFile(3220)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monHitB)
        CloseFile(tempFile)
        tempFile = OpenFile(44392)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monPhys)
        CloseFile(tempFile)
        tempFile = OpenFile(52418)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monFire)
        CloseFile(tempFile)
        tempFile = OpenFile(36400)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monCold)
        CloseFile(tempFile)
        tempFile = OpenFile(44384)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monElec)
        CloseFile(tempFile)
        tempFile = OpenFile(11055)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monAcid)
        CloseFile(tempFile)
        tempFile = OpenFile(44752)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monEner)
        CloseFile(tempFile)
        tempFile = OpenFile(60164)
        getByteDataFromFile(tempFile, CONST_Num_Monsters, monMagi)
        CloseFile(tempFile)
    End Sub
    ''' <summary>
    ''' Writes the same file-to-array pairs as ReadAllData. The SaveFile overload is chosen by the
    ''' array's element type, so each file is written with the same width it was read with.
    ''' </summary>
    Sub SaveAllData()
        Dim tempFile As UInt16
        tempFile = OpenFile(55574)
        SaveFile(tempFile, CONST_Num_Monsters, monHP)
        CloseFile(tempFile)
        tempFile = OpenFile(63557)
        SaveFile(tempFile, CONST_Num_Monsters, monAC)
        CloseFile(tempFile)
        tempFile = OpenFile(23601)
        SaveFile(tempFile, CONST_Num_Monsters, monSpd)
        CloseFile(tempFile)
        tempFile = OpenFile(22898)
        SaveFile(tempFile, CONST_Num_Monsters, monExp)
        CloseFile(tempFile)
        tempFile = OpenFile(36402)
        SaveFile(tempFile, CONST_Num_Monsters, monGold)
        CloseFile(tempFile)
        tempFile = OpenFile(44194)
        SaveFile(tempFile, CONST_Num_Monsters, monGems)
        CloseFile(tempFile)
        tempFile = OpenFile(11976)
        SaveFile(tempFile, CONST_Num_Monsters, monTrea)
        CloseFile(tempFile)
        tempFile = OpenFile(12166)
        SaveFile(tempFile, CONST_Num_Monsters, monNumA)
        CloseFile(tempFile)
        tempFile = OpenFile(28240)
        SaveFile(tempFile, CONST_Num_Monsters, monDmgN)
        CloseFile(tempFile)
        tempFile = OpenFile(28320)
        SaveFile(tempFile, CONST_Num_Monsters, monDmgS)
        CloseFile(tempFile)
        tempFile = OpenFile(28336)
        SaveFile(tempFile, CONST_Num_Monsters, monDmgT)
        CloseFile(tempFile)
        tempFile = OpenFile(36912)
        SaveFile(tempFile, CONST_Num_Monsters, monAttP)
        CloseFile(tempFile)
        tempFile = OpenFile(19176)
        SaveFile(tempFile, CONST_Num_Monsters, monRang)
        CloseFile(tempFile)
        tempFile = OpenFile(44647)
        SaveFile(tempFile, CONST_Num_Monsters, monSpec)
        CloseFile(tempFile)
        tempFile = OpenFile(3220)
        SaveFile(tempFile, CONST_Num_Monsters, monHitB)
        CloseFile(tempFile)
        tempFile = OpenFile(44392)
        SaveFile(tempFile, CONST_Num_Monsters, monPhys)
        CloseFile(tempFile)
        tempFile = OpenFile(52418)
        SaveFile(tempFile, CONST_Num_Monsters, monFire)
        CloseFile(tempFile)
        tempFile = OpenFile(36400)
        SaveFile(tempFile, CONST_Num_Monsters, monCold)
        CloseFile(tempFile)
        tempFile = OpenFile(44384)
        SaveFile(tempFile, CONST_Num_Monsters, monElec)
        CloseFile(tempFile)
        tempFile = OpenFile(11055)
        SaveFile(tempFile, CONST_Num_Monsters, monAcid)
        CloseFile(tempFile)
        tempFile = OpenFile(44752)
        SaveFile(tempFile, CONST_Num_Monsters, monEner)
        CloseFile(tempFile)
        tempFile = OpenFile(60164)
        SaveFile(tempFile, CONST_Num_Monsters, monMagi)
        CloseFile(tempFile)
        MsgBox("Monster data saved in " + vbCr + getDirectory() + ".", MsgBoxStyle.Information, "MM3 Monster Editor")
    End Sub

    ''' <summary>
    ''' Writes each byte at the explicit 1-based position tempLoop + 1, so monster i lands at byte i
    ''' + 1 whatever the current position; Binary mode does not truncate, so bytes past the first
    ''' numMons keep their content.
    ''' </summary>
    Sub SaveFile(ByVal fileNum As Short, ByVal numMons As Byte, ByRef data() As Byte)
        Dim tempLoop As Integer
        For tempLoop = 0 To numMons - 1
            FilePut(fileNum, data(tempLoop), tempLoop + 1)
        Next
    End Sub
    ''' <summary>
    ''' Splits each value into low byte then high byte, written from the current position; the
    ''' inverse of getShortDataFromFile: 300 gives 44 then 1.
    ''' </summary>
    Sub SaveFile(ByVal fileNum As Short, ByVal numMons As Byte, ByRef data() As UInt16)
        Dim tempByte1 As Byte, tempByte2 As Byte
        Dim tempLoop As Integer
        For tempLoop = 0 To numMons - 1
            tempByte1 = data(tempLoop) Mod 256
            tempByte2 = Int(data(tempLoop) / 256)
            FilePut(fileNum, tempByte1)
            FilePut(fileNum, tempByte2)
        Next
    End Sub
    ''' <summary>
    ''' Splits each value into four bytes, lowest first; the inverse of getIntDataFromFile. For
    ''' 70000: 70000 mod 256 = 112, 273 mod 256 = 17, 70000 / 65536 gives 1, and the top byte is 0.
    ''' </summary>
    Sub SaveFile(ByVal fileNum As Short, ByVal numMons As Byte, ByRef data() As UInt32)
        Dim tempByte1 As Byte, tempByte2 As Byte, tempByte3 As Byte, tempByte4 As Byte
        Dim tempLoop As Integer
        For tempLoop = 0 To numMons - 1
            tempByte1 = data(tempLoop) Mod 256
            tempByte2 = Int(data(tempLoop) / 256) Mod 256
            tempByte3 = Int(data(tempLoop) / 256 / 256) Mod 256
            tempByte4 = Int(data(tempLoop) / 256 / 256 / 256)
            FilePut(fileNum, tempByte1)
            FilePut(fileNum, tempByte2)
            FilePut(fileNum, tempByte3)
            FilePut(fileNum, tempByte4)
        Next
    End Sub
    ''' <summary>
    ''' Fills the fixed names for indices 0 to 89 and rebuilds editMonster so that item i is monster
    ''' i, labelled like "ID #7- Moose Rat".
    ''' </summary>
    Sub AssignMonsterNames()
        Dim tempInt As Integer
        MonName(0) = "Vampire Bat"
        MonName(1) = "Bubble Man"
        MonName(2) = "Goblin"
        MonName(3) = "Orc Warrior"
        MonName(4) = "Skeleton"
        MonName(5) = "Screamer"
        MonName(6) = "Oh No Bug"
        MonName(7) = "Moose Rat"
        MonName(8) = "Wild Fungus"
        MonName(9) = "Zombie"
        MonName(10) = "Candle Creep"
        MonName(11) = "Mad Dwarf"
        MonName(12) = "Ninja"
        MonName(13) = "Magic Mantis"
        MonName(14) = "Ogre"
        MonName(15) = "Bugaboo"
        MonName(16) = "Phase Head"
        MonName(17) = "Giant Spider"
        MonName(18) = "Sprite"
        MonName(19) = "Dino Beetle"
        MonName(20) = "Cobra Fiend"
        MonName(21) = "Scorpia"
        MonName(22) = "Cryo Spore"
        MonName(23) = "Cursed Fool"
        MonName(24) = "Mini Dragon"
        MonName(25) = "Plasmoid"
        MonName(26) = "Carnage Hand"
        MonName(27) = "Ghoul"
        MonName(28) = "Castle Guard"
        MonName(29) = "Phantom"
        MonName(30) = "Piranha"
        MonName(31) = "Evil Ranger"
        MonName(32) = "Shadow Rogue"
        MonName(33) = "Tree Golem"
        MonName(34) = "Wicked Witch"
        MonName(35) = "Iron Wizard"
        MonName(36) = "Death Locust"
        MonName(37) = "Archer"
        MonName(38) = "Mystic Cloud"
        MonName(39) = "Barbarian"
        MonName(40) = "Cleric of Moo"
        MonName(41) = "Fire Lizard"
        MonName(42) = "Fire Stalker"
        MonName(43) = "Gargoyle"
        MonName(44) = "Ghost"
        MonName(45) = "Draconi"
        MonName(46) = "Sonic Ninja"
        MonName(47) = "Evil Eye"
        MonName(48) = "Guardian"
        MonName(49) = "Paladin"
        MonName(50) = "Dark Pegasus"
        MonName(51) = "Reaper"
        MonName(52) = "Sorceror"
        MonName(53) = "Lich"
        MonName(54) = "Spirit Shield"
        MonName(55) = "Troll"
        MonName(56) = "Major Demon"
        MonName(57) = "Dinosaur"
        MonName(58) = "ED-409"
        MonName(59) = "Black Knight"
        MonName(60) = "Death Agent"
        MonName(61) = "Mummy"
        MonName(62) = "Priest of Moo"
        MonName(63) = "Toxic Worm"
        MonName(64) = "Dragon Worm"
        MonName(65) = "Cyclops"
        MonName(66) = "Major Devil"
        MonName(67) = "Green Dragon"
        MonName(68) = "Jouster"
        MonName(69) = "Wizard"
        MonName(70) = "Death Snake"
        MonName(71) = "Vampire"
        MonName(72) = "Werewolf"
        MonName(73) = "Terminator"
        MonName(74) = "Great Hydra"
        MonName(75) = "Vulture Roc"
        MonName(76) = "Kudo Crab"
        MonName(77) = "Medusa"
        MonName(78) = "Minotaur"
        MonName(79) = "Octobeast"
        MonName(80) = "Dragon Lord"
        MonName(81) = "Rat Overlord"
        MonName(82) = "Mummy King"
        MonName(83) = "Cyclops King"
        MonName(84) = "Minotaur King"
        MonName(85) = "Vampire King"
        MonName(86) = "Moo Master"
        MonName(87) = "Top Jouster"
        MonName(88) = "Eye Master"
        MonName(89) = "Cult Leader"

        ' Clearing first keeps a repeat call from appending a second copy of the list.
        editMonster.Items.Clear()
        For tempInt = 0 To 89
            editMonster.Items.Add("ID #" & Trim(Str(tempInt)) & "- " & MonName(tempInt))
        Next
    End Sub
    ''' <summary>
    ''' Copies monster curMons's stats into the boxes, with Trim removing the leading space that Str
    ''' adds.
    ''' </summary>
    Sub UpdateWindow()
        monsAC.Text = Trim(Str(monAC(curMons)))
        monsAcid.Text = Trim(Str(monAcid(curMons)))
        monsAttP.Text = Trim(Str(monAttP(curMons)))
        monsCold.Text = Trim(Str(monCold(curMons)))
        monsDmgN.Text = Trim(Str(monDmgN(curMons)))
        monsDmgS.Text = Trim(Str(monDmgS(curMons)))
        monsElec.Text = Trim(Str(monElec(curMons)))
        monsEner.Text = Trim(Str(monEner(curMons)))
        monsExp.Text = Trim(Str(monExp(curMons)))
        monsFire.Text = Trim(Str(monFire(curMons)))
        monsGems.Text = Trim(Str(monGems(curMons)))
        monsGold.Text = Trim(Str(monGold(curMons)))
        monsHitB.Text = Trim(Str(monHitB(curMons)))
        monsHP.Text = Trim(Str(monHP(curMons)))
        monsMagi.Text = Trim(Str(monMagi(curMons)))
        monsNumA.Text = Trim(Str(monNumA(curMons)))
        monsPhys.Text = Trim(Str(monPhys(curMons)))
        MonsRang.Text = Trim(Str(monRang(curMons)))
        monsSpd.Text = Trim(Str(monSpd(curMons)))
        monsTrea.Text = Trim(Str(monTrea(curMons)))
        ' These three controls store a monster's value as the position of the selected item, so
        ' their item order must match the numbers in the files; monsAttP gets its SelectedIndex
        ' after its Text is set above.
        monsAttP.SelectedIndex = monAttP(curMons)
        monsDmgT.SelectedIndex = monDmgT(curMons)
        monsSpec.SelectedIndex = monSpec(curMons)
    End Sub
    ''' <summary>
    ''' The reverse of UpdateWindow for slot curMons: text boxes go through Val and the three list
    ''' controls give their SelectedIndex. The Leave handlers normally clamp each box to its type's
    ''' range before this runs.
    ''' </summary>
    Sub modifyCurrentMonster()
        monAC(curMons) = Val(monsAC.Text)
        monAcid(curMons) = Val(monsAcid.Text)
        monCold(curMons) = Val(monsCold.Text)
        monDmgN(curMons) = Val(monsDmgN.Text)
        monDmgS(curMons) = Val(monsDmgS.Text)
        monElec(curMons) = Val(monsElec.Text)
        monEner(curMons) = Val(monsEner.Text)
        monExp(curMons) = Val(monsExp.Text)
        monFire(curMons) = Val(monsFire.Text)
        monGems(curMons) = Val(monsGems.Text)
        monGold(curMons) = Val(monsGold.Text)
        monHitB(curMons) = Val(monsHitB.Text)
        monHP(curMons) = Val(monsHP.Text)
        monMagi(curMons) = Val(monsMagi.Text)
        monNumA(curMons) = Val(monsNumA.Text)
        monPhys(curMons) = Val(monsPhys.Text)
        monRang(curMons) = Val(MonsRang.Text)
        monSpd(curMons) = Val(monsSpd.Text)
        monTrea(curMons) = Val(monsTrea.Text)
        monAttP(curMons) = monsAttP.SelectedIndex
        monDmgT(curMons) = monsDmgT.SelectedIndex
        monSpec(curMons) = monsSpec.SelectedIndex
    End Sub
    ''' <summary>
    ''' Runs when the Gold or Exp box loses focus and rewrites it with the clamped value, capped at
    ''' 2147483647 even though those arrays are UInt32.
    ''' </summary>
    Private Sub ChangeValueZeroToMillions(ByVal sender As Object, ByVal e As EventArgs) Handles monsGold.Leave, monsExp.Leave
        sender.Text = Trim(Str(convertTextToUInteger(sender.Text, 0, Int32.MaxValue)))
    End Sub
    ''' <summary>
    ''' Used for HP and Gems, the two-byte fields: the box is clamped to 0..65535.
    ''' </summary>
    Private Sub ChangeValueZeroToThousands(ByVal sender As Object, ByVal e As EventArgs) Handles monsHP.Leave, monsGems.Leave
        sender.Text = Trim(Str(convertTextToUShort(sender.Text, 0, UInt16.MaxValue)))
    End Sub
    ''' <summary>
    ''' Used for the one-byte text fields: the box is clamped to 0..255, so typing 999 into AC
    ''' leaves 255.
    ''' </summary>
    Private Sub ChangeValueOneByte(ByVal sender As Object, ByVal e As EventArgs) Handles monsAC.Leave, monsSpd.Leave, monsPhys.Leave, monsFire.Leave, monsCold.Leave, monsElec.Leave, monsAcid.Leave, monsEner.Leave, monsMagi.Leave, monsNumA.Leave, monsDmgS.Leave, monsDmgN.Leave, monsHitB.Leave, MonsRang.Leave, monsTrea.Leave
        sender.Text = Trim(Str(convertTextToByte(sender.Text, 0, Byte.MaxValue)))
    End Sub
    ''' <summary>
    ''' The order matters: the boxes are saved into the old curMons slot before curMons moves to the
    ''' new selection, and only then is the new monster shown.
    ''' </summary>
    Private Sub editMonster_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editMonster.SelectedIndexChanged
        If ChangeDataLock = False Then
            modifyCurrentMonster()
        End If
        curMons = editMonster.SelectedIndex
        UpdateWindow()
    End Sub

    ''' <summary>
    ''' Commits the boxes into the current monster before SaveAllData rewrites the stat files, so
    ''' the latest edits go to disk.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ChangeDataLock = False Then
            modifyCurrentMonster()
        End If
        SaveAllData()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Enabled by getDirectory's failure path: hides the form, shows the about box, and disables
    ''' itself so it runs once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Visible = False
        AboutBox1.Show()
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Each tick ends the whole process with End.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        End
    End Sub
End Class
