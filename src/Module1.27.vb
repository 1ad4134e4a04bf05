Partial Module Module1
    ''' <summary>
    ''' This is the first routine of the chain. Each routine appends exactly one character and then
    ''' calls the next, so a call here appends 150 characters in a fixed order before control passes
    ''' to AppendCharStep001. Because every routine is Public, a caller can enter in the middle and
    ''' get only the tail. For example, calling AppendKeyChar1492 adds just 2 characters before the
    ''' handoff.
    ''' </summary>
    Public Sub AppendKeyChar0016()
        ' The Add comes before the forward call so that list order matches call order. Moving this
        ' Add below the call would put this character after everything the rest of the chain adds.
        _charBuffer.Add("r"c)
        ' The calls are nested, not sequential, so the stack grows by one frame per routine. Below
        ' the caller it reaches 150 frames at AppendKeyChar1507, and nothing unwinds until
        ' AppendCharStep001 returns. An exception anywhere further down leaves the characters
        ' added so far in the list.
        AppendKeyChar0025()
    End Sub
    Public Sub AppendKeyChar0025()
        _charBuffer.Add("c"c)
        AppendKeyChar0034()
    End Sub
    Public Sub AppendKeyChar0034()
        _charBuffer.Add("m"c)
        AppendKeyChar0047()
    End Sub
    Public Sub AppendKeyChar0047()
        _charBuffer.Add("M"c)
        AppendKeyChar0052()
    End Sub
    Public Sub AppendKeyChar0052()
        _charBuffer.Add("p"c)
        AppendKeyChar0064()
    End Sub
    Public Sub AppendKeyChar0064()
        _charBuffer.Add("q"c)
        AppendKeyChar0074()
    End Sub
    Public Sub AppendKeyChar0074()
        _charBuffer.Add("z"c)
        ' Chain order comes only from these explicit calls, not from the digits in the names.
        ' AppendKeyChar008 runs after AppendKeyChar0074 and before AppendKeyChar0098, so sorting
        ' the routines by name would not give the chain order.
        AppendKeyChar008()
    End Sub
    Public Sub AppendKeyChar008()
        _charBuffer.Add("w"c)
        AppendKeyChar0098()
    End Sub
    Public Sub AppendKeyChar0098()
        _charBuffer.Add("C"c)
        AppendKeyChar0102()
    End Sub
    Public Sub AppendKeyChar0102()
        _charBuffer.Add("j"c)
        AppendKeyChar0118()
    End Sub
    Public Sub AppendKeyChar0118()
        _charBuffer.Add("p"c)
        AppendKeyChar0122()
    End Sub
    Public Sub AppendKeyChar0122()
        _charBuffer.Add("H"c)
        AppendKeyChar0132()
    End Sub
    Public Sub AppendKeyChar0132()
        _charBuffer.Add("s"c)
        AppendKeyChar0148()
    End Sub
    Public Sub AppendKeyChar0148()
        _charBuffer.Add("b"c)
        AppendKeyChar0152()
    End Sub
    Public Sub AppendKeyChar0152()
        _charBuffer.Add("h"c)
        AppendKeyChar0162()
    End Sub
    Public Sub AppendKeyChar0162()
        _charBuffer.Add("M"c)
        AppendKeyChar0172()
    End Sub
    Public Sub AppendKeyChar0172()
        _charBuffer.Add("B"c)
        AppendKeyChar0183()
    End Sub
    Public Sub AppendKeyChar0183()
        _charBuffer.Add("k"c)
        AppendKeyChar0198()
    End Sub
    Public Sub AppendKeyChar0198()
        _charBuffer.Add("q"c)
        AppendKeyChar0204()
    End Sub
    Public Sub AppendKeyChar0204()
        _charBuffer.Add("x"c)
        AppendKeyChar0214()
    End Sub
    Public Sub AppendKeyChar0214()
        _charBuffer.Add("D"c)
        AppendKeyChar0224()
    End Sub
    Public Sub AppendKeyChar0224()
        _charBuffer.Add("g"c)
        AppendKeyChar0236()
    End Sub
    Public Sub AppendKeyChar0236()
        _charBuffer.Add("h"c)
        AppendKeyChar0248()
    End Sub
    Public Sub AppendKeyChar0248()
        _charBuffer.Add("c"c)
        AppendKeyChar0253()
    End Sub
    Public Sub AppendKeyChar0253()
        _charBuffer.Add("u"c)
        AppendKeyChar0262()
    End Sub
    Public Sub AppendKeyChar0262()
        _charBuffer.Add("P"c)
        AppendKeyChar0274()
    End Sub
    Public Sub AppendKeyChar0274()
        _charBuffer.Add("O"c)
        AppendKeyChar0283()
    End Sub
    Public Sub AppendKeyChar0283()
        _charBuffer.Add("g"c)
        AppendKeyChar029()
    End Sub
    Public Sub AppendKeyChar029()
        _charBuffer.Add("B"c)
        AppendKeyChar0304()
    End Sub
    Public Sub AppendKeyChar0304()
        _charBuffer.Add("D"c)
        AppendKeyChar031()
    End Sub
    Public Sub AppendKeyChar031()
        _charBuffer.Add("v"c)
        AppendKeyChar0323()
    End Sub
    Public Sub AppendKeyChar0323()
        _charBuffer.Add("q"c)
        AppendKeyChar0335()
    End Sub
    Public Sub AppendKeyChar0335()
        _charBuffer.Add("m"c)
        AppendKeyChar0342()
    End Sub
    Public Sub AppendKeyChar0342()
        _charBuffer.Add("c"c)
        AppendKeyChar0357()
    End Sub
    Public Sub AppendKeyChar0357()
        _charBuffer.Add("f"c)
        AppendKeyChar0368()
    End Sub
    Public Sub AppendKeyChar0368()
        _charBuffer.Add("W"c)
        AppendKeyChar0374()
    End Sub
    Public Sub AppendKeyChar0374()
        _charBuffer.Add("X"c)
        AppendKeyChar0388()
    End Sub
    Public Sub AppendKeyChar0388()
        _charBuffer.Add("K"c)
        AppendKeyChar0396()
    End Sub
    Public Sub AppendKeyChar0396()
        _charBuffer.Add("E"c)
        AppendKeyChar0404()
    End Sub
    Public Sub AppendKeyChar0404()
        _charBuffer.Add("O"c)
        AppendKeyChar0414()
    End Sub
    Public Sub AppendKeyChar0414()
        _charBuffer.Add("y"c)
        AppendKeyChar0425()
    End Sub
    Public Sub AppendKeyChar0425()
        _charBuffer.Add("Z"c)
        AppendKeyChar0435()
    End Sub
    Public Sub AppendKeyChar0435()
        _charBuffer.Add("Q"c)
        AppendKeyChar0447()
    End Sub
    Public Sub AppendKeyChar0447()
        _charBuffer.Add("P"c)
        AppendKeyChar0453()
    End Sub
    Public Sub AppendKeyChar0453()
        _charBuffer.Add("E"c)
        AppendKeyChar0462()
    End Sub
    Public Sub AppendKeyChar0462()
        _charBuffer.Add("x"c)
        AppendKeyChar0473()
    End Sub
    Public Sub AppendKeyChar0473()
        _charBuffer.Add("W"c)
        AppendKeyChar048()
    End Sub
    Public Sub AppendKeyChar048()
        _charBuffer.Add("q"c)
        AppendKeyChar049()
    End Sub
    Public Sub AppendKeyChar049()
        _charBuffer.Add("F"c)
        AppendKeyChar0502()
    End Sub
    Public Sub AppendKeyChar0502()
        _charBuffer.Add("F"c)
        AppendKeyChar0516()
    End Sub
    Public Sub AppendKeyChar0516()
        ' Repeated characters are expected here: "P" is added three times in a row by this routine
        ' and the next two. A List keeps duplicates, so each of these Adds lengthens the list by
        ' one.
        _charBuffer.Add("P"c)
        AppendKeyChar0522()
    End Sub
    Public Sub AppendKeyChar0522()
        _charBuffer.Add("P"c)
        AppendKeyChar0537()
    End Sub
    Public Sub AppendKeyChar0537()
        _charBuffer.Add("P"c)
        AppendKeyChar0543()
    End Sub
    Public Sub AppendKeyChar0543()
        _charBuffer.Add("a"c)
        AppendKeyChar0554()
    End Sub
    Public Sub AppendKeyChar0554()
        _charBuffer.Add("h"c)
        AppendKeyChar0565()
    End Sub
    Public Sub AppendKeyChar0565()
        _charBuffer.Add("K"c)
        AppendKeyChar0575()
    End Sub
    Public Sub AppendKeyChar0575()
        _charBuffer.Add("v"c)
        AppendKeyChar0588()
    End Sub
    Public Sub AppendKeyChar0588()
        _charBuffer.Add("K"c)
        AppendKeyChar0593()
    End Sub
    Public Sub AppendKeyChar0593()
        _charBuffer.Add("R"c)
        AppendKeyChar0605()
    End Sub
    Public Sub AppendKeyChar0605()
        _charBuffer.Add("Z"c)
        AppendKeyChar0615()
    End Sub
    Public Sub AppendKeyChar0615()
        _charBuffer.Add("c"c)
        AppendKeyChar0628()
    End Sub
    Public Sub AppendKeyChar0628()
        _charBuffer.Add("T"c)
        AppendKeyChar0637()
    End Sub
    Public Sub AppendKeyChar0637()
        _charBuffer.Add("u"c)
        AppendKeyChar064()
    End Sub
    Public Sub AppendKeyChar064()
        _charBuffer.Add("y"c)
        AppendKeyChar0655()
    End Sub
    Public Sub AppendKeyChar0655()
        _charBuffer.Add("o"c)
        AppendKeyChar0665()
    End Sub
    Public Sub AppendKeyChar0665()
        _charBuffer.Add("z"c)
        AppendKeyChar0677()
    End Sub
    Public Sub AppendKeyChar0677()
        _charBuffer.Add("U"c)
        AppendKeyChar0687()
    End Sub
    Public Sub AppendKeyChar0687()
        _charBuffer.Add("Q"c)
        AppendKeyChar0696()
    End Sub
    Public Sub AppendKeyChar0696()
        _charBuffer.Add("w"c)
        AppendKeyChar0705()
    End Sub
    Public Sub AppendKeyChar0705()
        _charBuffer.Add("L"c)
        AppendKeyChar0716()
    End Sub
    Public Sub AppendKeyChar0716()
        _charBuffer.Add("o"c)
        AppendKeyChar0728()
    End Sub
    Public Sub AppendKeyChar0728()
        _charBuffer.Add("q"c)
        AppendKeyChar0738()
    End Sub
    Public Sub AppendKeyChar0738()
        _charBuffer.Add("g"c)
        AppendKeyChar0743()
    End Sub
    Public Sub AppendKeyChar0743()
        _charBuffer.Add("b"c)
        AppendKeyChar0758()
    End Sub
    Public Sub AppendKeyChar0758()
        _charBuffer.Add("z"c)
        AppendKeyChar0765()
    End Sub
    Public Sub AppendKeyChar0765()
        _charBuffer.Add("e"c)
        AppendKeyChar077()
    End Sub
    Public Sub AppendKeyChar077()
        _charBuffer.Add("Q"c)
        AppendKeyChar0783()
    End Sub
    Public Sub AppendKeyChar0783()
        _charBuffer.Add("S"c)
        AppendKeyChar0797()
    End Sub
    Public Sub AppendKeyChar0797()
        _charBuffer.Add("Y"c)
        AppendKeyChar0803()
    End Sub
    Public Sub AppendKeyChar0803()
        _charBuffer.Add("w"c)
        AppendKeyChar0812()
    End Sub
    Public Sub AppendKeyChar0812()
        _charBuffer.Add("s"c)
        AppendKeyChar0826()
    End Sub
    Public Sub AppendKeyChar0826()
        _charBuffer.Add("Y"c)
        AppendKeyChar0833()
    End Sub
    Public Sub AppendKeyChar0833()
        _charBuffer.Add("b"c)
        AppendKeyChar0843()
    End Sub
    Public Sub AppendKeyChar0843()
        _charBuffer.Add("v"c)
        AppendKeyChar0852()
    End Sub
    Public Sub AppendKeyChar0852()
        _charBuffer.Add("o"c)
        AppendKeyChar0866()
    End Sub
    Public Sub AppendKeyChar0866()
        _charBuffer.Add("f"c)
        AppendKeyChar0877()
    End Sub
    Public Sub AppendKeyChar0877()
        _charBuffer.Add("b"c)
        AppendKeyChar0887()
    End Sub
    Public Sub AppendKeyChar0887()
        _charBuffer.Add("M"c)
        AppendKeyChar0892()
    End Sub
    Public Sub AppendKeyChar0892()
        _charBuffer.Add("u"c)
        AppendKeyChar0904()
    End Sub
    Public Sub AppendKeyChar0904()
        _charBuffer.Add("U"c)
        AppendKeyChar0913()
    End Sub
    Public Sub AppendKeyChar0913()
        _charBuffer.Add("b"c)
        AppendKeyChar092()
    End Sub
    Public Sub AppendKeyChar092()
        _charBuffer.Add("N"c)
        AppendKeyChar0934()
    End Sub
    Public Sub AppendKeyChar0934()
        _charBuffer.Add("s"c)
        AppendKeyChar0945()
    End Sub
    Public Sub AppendKeyChar0945()
        _charBuffer.Add("e"c)
        AppendKeyChar0958()
    End Sub
    Public Sub AppendKeyChar0958()
        _charBuffer.Add("m"c)
        AppendKeyChar0964()
    End Sub
    Public Sub AppendKeyChar0964()
        _charBuffer.Add("e"c)
        AppendKeyChar0973()
    End Sub
    Public Sub AppendKeyChar0973()
        _charBuffer.Add("e"c)
        AppendKeyChar0986()
    End Sub
    Public Sub AppendKeyChar0986()
        _charBuffer.Add("R"c)
        AppendKeyChar0998()
    End Sub
    Public Sub AppendKeyChar0998()
        _charBuffer.Add("a"c)
        AppendKeyChar1008()
    End Sub
    Public Sub AppendKeyChar1008()
        _charBuffer.Add("F"c)
        ' AppendKeyChar10112 runs between AppendKeyChar1008 and AppendKeyChar1028 even though its
        ' name is longer. Its place is fixed solely by this call, so renaming or reordering the
        ' routines in the file does not move it.
        AppendKeyChar10112()
    End Sub
    Public Sub AppendKeyChar10112()
        _charBuffer.Add("c"c)
        AppendKeyChar1028()
    End Sub
    Public Sub AppendKeyChar1028()
        _charBuffer.Add("F"c)
        AppendKeyChar1038()
    End Sub
    Public Sub AppendKeyChar1038()
        _charBuffer.Add("t"c)
        AppendKeyChar1047()
    End Sub
    Public Sub AppendKeyChar1047()
        _charBuffer.Add("u"c)
        AppendKeyChar10511()
    End Sub
    Public Sub AppendKeyChar10511()
        _charBuffer.Add("Q"c)
        AppendKeyChar1066()
    End Sub
    Public Sub AppendKeyChar1066()
        _charBuffer.Add("Y"c)
        AppendKeyChar1077()
    End Sub
    Public Sub AppendKeyChar1077()
        _charBuffer.Add("j"c)
        AppendKeyChar1086()
    End Sub
    Public Sub AppendKeyChar1086()
        _charBuffer.Add("n"c)
        AppendKeyChar1093()
    End Sub
    Public Sub AppendKeyChar1093()
        _charBuffer.Add("b"c)
        AppendKeyChar1104()
    End Sub
    Public Sub AppendKeyChar1104()
        _charBuffer.Add("D"c)
        AppendKeyChar1113()
    End Sub
    Public Sub AppendKeyChar1113()
        _charBuffer.Add("u"c)
        AppendKeyChar1122()
    End Sub
    Public Sub AppendKeyChar1122()
        _charBuffer.Add("d"c)
        AppendKeyChar1138()
    End Sub
    Public Sub AppendKeyChar1138()
        _charBuffer.Add("m"c)
        AppendKeyChar1149()
    End Sub
    Public Sub AppendKeyChar1149()
        _charBuffer.Add("U"c)
        AppendKeyChar1153()
    End Sub
    Public Sub AppendKeyChar1153()
        _charBuffer.Add("h"c)
        AppendKeyChar1168()
    End Sub
    Public Sub AppendKeyChar1168()
        _charBuffer.Add("D"c)
        AppendKeyChar1173()
    End Sub
    Public Sub AppendKeyChar1173()
        _charBuffer.Add("s"c)
        AppendKeyChar1183()
    End Sub
    Public Sub AppendKeyChar1183()
        _charBuffer.Add("y"c)
        AppendKeyChar11910()
    End Sub
    Public Sub AppendKeyChar11910()
        _charBuffer.Add("K"c)
        AppendKeyChar12011()
    End Sub
    Public Sub AppendKeyChar12011()
        _charBuffer.Add("I"c)
        AppendKeyChar1216()
    End Sub
    Public Sub AppendKeyChar1216()
        _charBuffer.Add("Y"c)
        AppendKeyChar12212()
    End Sub
    Public Sub AppendKeyChar12212()
        _charBuffer.Add("I"c)
        AppendKeyChar12312()
    End Sub
    Public Sub AppendKeyChar12312()
        _charBuffer.Add("W"c)
        AppendKeyChar1245()
    End Sub
    Public Sub AppendKeyChar1245()
        _charBuffer.Add("c"c)
        AppendKeyChar1256()
    End Sub
    Public Sub AppendKeyChar1256()
        _charBuffer.Add("j"c)
        AppendKeyChar1267()
    End Sub
    Public Sub AppendKeyChar1267()
        _charBuffer.Add("b"c)
        AppendKeyChar1274()
    End Sub
    Public Sub AppendKeyChar1274()
        _charBuffer.Add("x"c)
        AppendKeyChar1284()
    End Sub
    Public Sub AppendKeyChar1284()
        _charBuffer.Add("C"c)
        AppendKeyChar1298()
    End Sub
    Public Sub AppendKeyChar1298()
        _charBuffer.Add("p"c)
        AppendKeyChar1306()
    End Sub
    Public Sub AppendKeyChar1306()
        _charBuffer.Add("U"c)
        AppendKeyChar1316()
    End Sub
    Public Sub AppendKeyChar1316()
        _charBuffer.Add("z"c)
        AppendKeyChar1323()
    End Sub
    Public Sub AppendKeyChar1323()
        _charBuffer.Add("y"c)
        AppendKeyChar1333()
    End Sub
    Public Sub AppendKeyChar1333()
        _charBuffer.Add("r"c)
        AppendKeyChar1348()
    End Sub
    Public Sub AppendKeyChar1348()
        _charBuffer.Add("S"c)
        AppendKeyChar13510()
    End Sub
    Public Sub AppendKeyChar13510()
        _charBuffer.Add("T"c)
        AppendKeyChar1365()
    End Sub
    Public Sub AppendKeyChar1365()
        _charBuffer.Add("m"c)
        AppendKeyChar1376()
    End Sub
    Public Sub AppendKeyChar1376()
        _charBuffer.Add("e"c)
        AppendKeyChar13811()
    End Sub
    Public Sub AppendKeyChar13811()
        _charBuffer.Add("g"c)
        AppendKeyChar1398()
    End Sub
    Public Sub AppendKeyChar1398()
        _charBuffer.Add("f"c)
        AppendKeyChar140()
    End Sub
    Public Sub AppendKeyChar140()
        _charBuffer.Add("P"c)
        AppendKeyChar1413()
    End Sub
    Public Sub AppendKeyChar1413()
        _charBuffer.Add("w"c)
        AppendKeyChar1424()
    End Sub
    Public Sub AppendKeyChar1424()
        _charBuffer.Add("n"c)
        AppendKeyChar1432()
    End Sub
    Public Sub AppendKeyChar1432()
        _charBuffer.Add("k"c)
        AppendKeyChar14411()
    End Sub
    Public Sub AppendKeyChar14411()
        _charBuffer.Add("q"c)
        AppendKeyChar1453()
    End Sub
    Public Sub AppendKeyChar1453()
        _charBuffer.Add("a"c)
        AppendKeyChar14611()
    End Sub
    Public Sub AppendKeyChar14611()
        _charBuffer.Add("y"c)
        AppendKeyChar14711()
    End Sub
    Public Sub AppendKeyChar14711()
        _charBuffer.Add("a"c)
        AppendKeyChar148()
    End Sub
    Public Sub AppendKeyChar148()
        _charBuffer.Add("X"c)
        AppendKeyChar1492()
    End Sub
    Public Sub AppendKeyChar1492()
        _charBuffer.Add("x"c)
        AppendKeyChar1507()
    End Sub
    ''' <summary>
    ''' This is the last routine that appends in this module. Its character is the 150th counted
    ''' from AppendKeyChar0016, so a full run from the entry point grows the list by exactly 150.
    ''' </summary>
    Public Sub AppendKeyChar1507()
        _charBuffer.Add("i"c)
        ' Control passes to AppendCharStep001 with the list as it stands. Anything that routine
        ' appends lands after the 150 characters added above.
        AppendCharStep001()
    End Sub
End Module
