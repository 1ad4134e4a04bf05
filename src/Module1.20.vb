Partial Module Module1
    ''' <summary>
    ''' First step of a chain of 151 single-character steps. Each step adds one character, then
    ''' calls the next step, so the call chain fixes the order of characters in the buffer. The
    ''' numbers in the method names do not. Starting here on an empty buffer puts this character at
    ''' index 0 and the last step's character at index 150, for a count of 151.
    ''' </summary>
    Public Sub AppendCharacter0013()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(106))
        ' Each step calls the next one before it returns. The whole chain therefore nests 151
        ' frames deep plus whatever the final hand-off adds. If any later call throws, the
        ' exception unwinds through every earlier step, and the buffer keeps the characters
        ' already added.
        AppendCharacter0023()
    End Sub

    ''' <summary>
    ''' Every step is Public, so a caller can enter partway down. The chain then adds only the
    ''' characters from that step onward. For example, entering at AppendCharacter0052 adds 147
    ''' characters instead of 151.
    ''' </summary>
    Public Sub AppendCharacter0023()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(88))
        ' To insert, remove or reorder a character, rewire the call in the step before it.
        ' Renaming or renumbering methods alone changes nothing in the buffer's contents.
        AppendCharacter003()
    End Sub

    Public Sub AppendCharacter003()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(78))
        AppendCharacter004()
    End Sub

    Public Sub AppendCharacter004()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(83))
        AppendCharacter0052()
    End Sub

    Public Sub AppendCharacter0052()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(105))
        AppendCharacter0062()
    End Sub

    Public Sub AppendCharacter0062()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(83))
        AppendCharacter007()
    End Sub

    Public Sub AppendCharacter007()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(83))
        AppendCharacter0082()
    End Sub

    Public Sub AppendCharacter0082()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(118))
        AppendCharacter009()
    End Sub

    Public Sub AppendCharacter009()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(97))
        AppendCharacter0103()
    End Sub

    Public Sub AppendCharacter0103()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(107))
        AppendCharacter011()
    End Sub

    Public Sub AppendCharacter011()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(89))
        AppendCharacter0122()
    End Sub

    Public Sub AppendCharacter0122()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(81))
        AppendCharacter013()
    End Sub

    Public Sub AppendCharacter013()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(74))
        AppendCharacter014()
    End Sub

    Public Sub AppendCharacter014()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(118))
        AppendCharacter0152()
    End Sub

    Public Sub AppendCharacter0152()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(85))
        AppendCharacter0162()
    End Sub

    Public Sub AppendCharacter0162()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(113))
        AppendCharacter0173()
    End Sub

    Public Sub AppendCharacter0173()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(83))
        AppendCharacter0183()
    End Sub

    Public Sub AppendCharacter0183()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(78))
        AppendCharacter019()
    End Sub

    Public Sub AppendCharacter019()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(108))
        AppendCharacter0202()
    End Sub

    ''' <summary>
    ''' The same character code appears in several places along the chain, such as 66 here and
    ''' further down. Each step still adds its own entry, because a list keeps duplicates and their
    ''' positions.
    ''' </summary>
    Public Sub AppendCharacter0202()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(65))
        AppendCharacter0212()
    End Sub

    Public Sub AppendCharacter0212()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(101))
        AppendCharacter0223()
    End Sub

    Public Sub AppendCharacter0223()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(115))
        AppendCharacter0233()
    End Sub

    Public Sub AppendCharacter0233()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(106))
        AppendCharacter024()
    End Sub

    Public Sub AppendCharacter024()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(119))
        AppendCharacter0253()
    End Sub

    Public Sub AppendCharacter0253()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(101))
        AppendCharacter0263()
    End Sub

    Public Sub AppendCharacter0263()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(88))
        AppendCharacter0273()
    End Sub

    Public Sub AppendCharacter0273()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(105))
        AppendCharacter0282()
    End Sub

    Public Sub AppendCharacter0282()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(100))
        AppendCharacter0292()
    End Sub

    Public Sub AppendCharacter0292()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(86))
        AppendCharacter030()
    End Sub

    Public Sub AppendCharacter030()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(117))
        AppendCharacter0312()
    End Sub

    Public Sub AppendCharacter0312()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(99))
        AppendCharacter032()
    End Sub

    Public Sub AppendCharacter032()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(118))
        AppendCharacter0333()
    End Sub

    Public Sub AppendCharacter0333()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(78))
        AppendCharacter0343()
    End Sub

    Public Sub AppendCharacter0343()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(116))
        AppendCharacter0352()
    End Sub

    Public Sub AppendCharacter0352()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(77))
        AppendCharacter0363()
    End Sub

    Public Sub AppendCharacter0363()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(108))
        AppendCharacter0372()
    End Sub

    Public Sub AppendCharacter0372()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(104))
        AppendCharacter0382()
    End Sub

    Public Sub AppendCharacter0382()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(66))
        AppendCharacter0392()
    End Sub

    Public Sub AppendCharacter0392()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(105))
        AppendCharacter0402()
    End Sub

    Public Sub AppendCharacter0402()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(102))
        AppendCharacter0412()
    End Sub

    Public Sub AppendCharacter0412()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(66))
        AppendCharacter0423()
    End Sub

    Public Sub AppendCharacter0423()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(114))
        AppendCharacter043()
    End Sub

    Public Sub AppendCharacter043()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(104))
        AppendCharacter0443()
    End Sub

    Public Sub AppendCharacter0443()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(87))
        AppendCharacter0452()
    End Sub

    Public Sub AppendCharacter0452()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(75))
        AppendCharacter0462()
    End Sub

    Public Sub AppendCharacter0462()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(67))
        AppendCharacter0472()
    End Sub

    Public Sub AppendCharacter0472()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(69))
        AppendCharacter0483()
    End Sub

    Public Sub AppendCharacter0483()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(110))
        AppendCharacter049()
    End Sub

    Public Sub AppendCharacter049()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(66))
        AppendCharacter0502()
    End Sub

    Public Sub AppendCharacter0502()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(106))
        AppendCharacter0513()
    End Sub

    Public Sub AppendCharacter0513()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(85))
        AppendCharacter0523()
    End Sub

    Public Sub AppendCharacter0523()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(76))
        AppendCharacter053()
    End Sub

    Public Sub AppendCharacter053()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(121))
        AppendCharacter0542()
    End Sub

    Public Sub AppendCharacter0542()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(111))
        AppendCharacter0553()
    End Sub

    Public Sub AppendCharacter0553()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(68))
        AppendCharacter0563()
    End Sub

    Public Sub AppendCharacter0563()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(113))
        AppendCharacter057()
    End Sub

    Public Sub AppendCharacter057()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(111))
        AppendCharacter0582()
    End Sub

    Public Sub AppendCharacter0582()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(81))
        AppendCharacter059()
    End Sub

    Public Sub AppendCharacter059()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(111))
        AppendCharacter0603()
    End Sub

    Public Sub AppendCharacter0603()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(75))
        AppendCharacter061()
    End Sub

    Public Sub AppendCharacter061()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(106))
        AppendCharacter062()
    End Sub

    Public Sub AppendCharacter062()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(112))
        AppendCharacter0633()
    End Sub

    Public Sub AppendCharacter0633()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(97))
        AppendCharacter0642()
    End Sub

    Public Sub AppendCharacter0642()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(102))
        AppendCharacter0652()
    End Sub

    Public Sub AppendCharacter0652()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(72))
        AppendCharacter066()
    End Sub

    Public Sub AppendCharacter066()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(100))
        AppendCharacter0672()
    End Sub

    Public Sub AppendCharacter0672()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(67))
        AppendCharacter0682()
    End Sub

    Public Sub AppendCharacter0682()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(80))
        AppendCharacter0692()
    End Sub

    Public Sub AppendCharacter0692()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(106))
        AppendCharacter0703()
    End Sub

    Public Sub AppendCharacter0703()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(105))
        AppendCharacter071()
    End Sub

    Public Sub AppendCharacter071()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(74))
        AppendCharacter0723()
    End Sub

    Public Sub AppendCharacter0723()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(82))
        AppendCharacter0732()
    End Sub

    Public Sub AppendCharacter0732()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(102))
        AppendCharacter0743()
    End Sub

    Public Sub AppendCharacter0743()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(70))
        AppendCharacter0753()
    End Sub

    Public Sub AppendCharacter0753()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(122))
        AppendCharacter0762()
    End Sub

    Public Sub AppendCharacter0762()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(109))
        AppendCharacter0772()
    End Sub

    Public Sub AppendCharacter0772()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(76))
        AppendCharacter0783()
    End Sub

    Public Sub AppendCharacter0783()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(77))
        AppendCharacter0792()
    End Sub

    Public Sub AppendCharacter0792()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(109))
        AppendCharacter080()
    End Sub

    Public Sub AppendCharacter080()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(98))
        AppendCharacter081()
    End Sub

    Public Sub AppendCharacter081()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(84))
        AppendCharacter082()
    End Sub

    Public Sub AppendCharacter082()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(118))
        AppendCharacter0832()
    End Sub

    Public Sub AppendCharacter0832()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(98))
        AppendCharacter0843()
    End Sub

    Public Sub AppendCharacter0843()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(108))
        AppendCharacter0853()
    End Sub

    Public Sub AppendCharacter0853()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(90))
        AppendCharacter0863()
    End Sub

    Public Sub AppendCharacter0863()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(82))
        AppendCharacter087()
    End Sub

    Public Sub AppendCharacter087()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(119))
        AppendCharacter088()
    End Sub

    Public Sub AppendCharacter088()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(90))
        AppendCharacter0892()
    End Sub

    Public Sub AppendCharacter0892()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(113))
        AppendCharacter090()
    End Sub

    Public Sub AppendCharacter090()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(86))
        AppendCharacter0912()
    End Sub

    Public Sub AppendCharacter0912()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(120))
        AppendCharacter0922()
    End Sub

    Public Sub AppendCharacter0922()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(81))
        AppendCharacter093()
    End Sub

    Public Sub AppendCharacter093()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(78))
        AppendCharacter0942()
    End Sub

    Public Sub AppendCharacter0942()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(88))
        AppendCharacter095()
    End Sub

    Public Sub AppendCharacter095()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(119))
        AppendCharacter096()
    End Sub

    Public Sub AppendCharacter096()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(77))
        AppendCharacter0972()
    End Sub

    Public Sub AppendCharacter0972()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(82))
        AppendCharacter0982()
    End Sub

    Public Sub AppendCharacter0982()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(66))
        AppendCharacter0993()
    End Sub

    Public Sub AppendCharacter0993()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(80))
        ' The numeric suffixes switch to four-digit forms from here on, but the order still comes
        ' only from which step each method calls.
        AppendCharacter1005()
    End Sub

    Public Sub AppendCharacter1005()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(104))
        AppendCharacter1014()
    End Sub

    Public Sub AppendCharacter1014()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(122))
        AppendCharacter102()
    End Sub

    Public Sub AppendCharacter102()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(111))
        AppendCharacter1033()
    End Sub

    Public Sub AppendCharacter1033()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(69))
        AppendCharacter1046()
    End Sub

    Public Sub AppendCharacter1046()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(83))
        AppendCharacter1056()
    End Sub

    Public Sub AppendCharacter1056()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(97))
        AppendCharacter1066()
    End Sub

    Public Sub AppendCharacter1066()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(68))
        AppendCharacter1074()
    End Sub

    Public Sub AppendCharacter1074()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(103))
        AppendCharacter1086()
    End Sub

    Public Sub AppendCharacter1086()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(116))
        AppendCharacter1096()
    End Sub

    Public Sub AppendCharacter1096()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(111))
        AppendCharacter1105()
    End Sub

    Public Sub AppendCharacter1105()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(81))
        AppendCharacter1115()
    End Sub

    Public Sub AppendCharacter1115()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(102))
        AppendCharacter1124()
    End Sub

    Public Sub AppendCharacter1124()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(98))
        AppendCharacter1132()
    End Sub

    Public Sub AppendCharacter1132()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(101))
        AppendCharacter1145()
    End Sub

    Public Sub AppendCharacter1145()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(77))
        AppendCharacter1156()
    End Sub

    Public Sub AppendCharacter1156()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(114))
        AppendCharacter1166()
    End Sub

    Public Sub AppendCharacter1166()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(110))
        AppendCharacter1176()
    End Sub

    Public Sub AppendCharacter1176()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(78))
        AppendCharacter1186()
    End Sub

    Public Sub AppendCharacter1186()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(111))
        AppendCharacter1192()
    End Sub

    Public Sub AppendCharacter1192()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(71))
        AppendCharacter1203()
    End Sub

    Public Sub AppendCharacter1203()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(112))
        AppendCharacter121()
    End Sub

    Public Sub AppendCharacter121()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(104))
        AppendCharacter1225()
    End Sub

    Public Sub AppendCharacter1225()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(100))
        AppendCharacter123()
    End Sub

    Public Sub AppendCharacter123()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(90))
        AppendCharacter1244()
    End Sub

    Public Sub AppendCharacter1244()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(78))
        AppendCharacter1254()
    End Sub

    Public Sub AppendCharacter1254()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(108))
        AppendCharacter1262()
    End Sub

    Public Sub AppendCharacter1262()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(116))
        AppendCharacter1273()
    End Sub

    Public Sub AppendCharacter1273()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(68))
        AppendCharacter1284()
    End Sub

    Public Sub AppendCharacter1284()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(72))
        AppendCharacter1294()
    End Sub

    Public Sub AppendCharacter1294()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(74))
        AppendCharacter1304()
    End Sub

    Public Sub AppendCharacter1304()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(110))
        AppendCharacter131()
    End Sub

    Public Sub AppendCharacter131()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(86))
        AppendCharacter1324()
    End Sub

    Public Sub AppendCharacter1324()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(75))
        AppendCharacter133()
    End Sub

    Public Sub AppendCharacter133()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(120))
        AppendCharacter1342()
    End Sub

    Public Sub AppendCharacter1342()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(69))
        AppendCharacter1354()
    End Sub

    Public Sub AppendCharacter1354()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(99))
        AppendCharacter1362()
    End Sub

    Public Sub AppendCharacter1362()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(102))
        AppendCharacter1375()
    End Sub

    Public Sub AppendCharacter1375()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(114))
        AppendCharacter1382()
    End Sub

    Public Sub AppendCharacter1382()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(73))
        AppendCharacter1394()
    End Sub

    Public Sub AppendCharacter1394()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(75))
        AppendCharacter1404()
    End Sub

    Public Sub AppendCharacter1404()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(87))
        AppendCharacter1412()
    End Sub

    Public Sub AppendCharacter1412()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(108))
        AppendCharacter1426()
    End Sub

    Public Sub AppendCharacter1426()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(67))
        AppendCharacter1432()
    End Sub

    Public Sub AppendCharacter1432()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(107))
        AppendCharacter1443()
    End Sub

    Public Sub AppendCharacter1443()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(97))
        AppendCharacter1456()
    End Sub

    Public Sub AppendCharacter1456()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(113))
        AppendCharacter1462()
    End Sub

    Public Sub AppendCharacter1462()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(86))
        AppendCharacter1476()
    End Sub

    Public Sub AppendCharacter1476()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(108))
        AppendCharacter1486()
    End Sub

    Public Sub AppendCharacter1486()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(66))
        AppendCharacter1496()
    End Sub

    Public Sub AppendCharacter1496()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(103))
        AppendCharacter1506()
    End Sub

    Public Sub AppendCharacter1506()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(73))
        AppendCharacter151()
    End Sub

    ''' <summary>
    ''' Last character-adding step in this stretch. With an empty buffer at the first step, its
    ''' character lands at index 150.
    ''' </summary>
    Public Sub AppendCharacter151()
        'ADD CHAR TO CHAR LIST
        _charBuffer.Add(Chr(121))
        ' Control passes on to AppendCharStep0018. Every earlier step in this chain returns only
        ' after that call and everything it calls have finished.
        AppendCharStep0018()
    End Sub

End Module
