Partial Module Module1


    
    ''' <summary>
    ''' Entry to a chain of 150 subs, each adding exactly one character and then calling the next.
    ''' Starting here on an empty buffer leaves Count at 150 by the time AppendCharStep01 is
    ''' reached. A character's position comes only from which sub calls which. Inserting, removing
    ''' or reordering a call shifts every later character.
    ''' </summary>
    Public Sub AppendCharacter01()

        ' The Add has to come before the hand-off in every step. If the steps called onward first
        ' and appended afterwards, the characters would be added while the calls return, and the
        ' whole sequence would come out reversed.
        _charBuffer.Add("l"c)
        
        ' Each step calls the next before it returns, so the chain is fully nested. At the last
        ' step about 150 frames are on the stack, and none of them returns until AppendCharStep01
        ' and everything it calls have finished. If any Add throws, the remaining steps never run
        ' and the buffer keeps only the characters added before the failure.
        AppendCharacter02()
        
    End Sub
    
    ''' <summary>
    ''' Every step is Public and can be called on its own. Doing so appends only the characters from
    ''' that step to the end of the chain. For example, calling AppendCharacter1503 alone adds one
    ''' character and then runs AppendCharStep01.
    ''' </summary>
    Public Sub AppendCharacter02()

        _charBuffer.Add("x"c)
        
        AppendCharacter03()
        
    End Sub
    
    Public Sub AppendCharacter03()

        _charBuffer.Add("e"c)
        
        AppendCharacter04()
        
    End Sub
    
    Public Sub AppendCharacter04()

        _charBuffer.Add("I"c)
        
        AppendCharacter05()
        
    End Sub
    
    Public Sub AppendCharacter05()

        _charBuffer.Add("H"c)
        
        AppendCharacter06()
        
    End Sub
    
    Public Sub AppendCharacter06()

        _charBuffer.Add("M"c)
        
        AppendCharacter07()
        
    End Sub
    
    Public Sub AppendCharacter07()

        _charBuffer.Add("x"c)
        
        AppendCharacter08()
        
    End Sub
    
    Public Sub AppendCharacter08()

        _charBuffer.Add("X"c)
        
        AppendCharacter09()
        
    End Sub
    
    Public Sub AppendCharacter09()

        _charBuffer.Add("a"c)
        
        AppendCharacter10()
        
    End Sub
    
    Public Sub AppendCharacter10()

        ' This step and the previous one add the same character, and both positions count.
        ' Collapsing this repeat, or the other adjacent repeats further down, shortens the
        ' sequence by one and moves every later character forward.
        _charBuffer.Add("a"c)
        
        AppendCharacter1110()
        
    End Sub
    
    ''' <summary>
    ''' This is the eleventh step, reached from AppendCharacter10. The digits in the names here and
    ''' below do not follow the position, so locate a step by following the calls rather than by its
    ''' name.
    ''' </summary>
    Public Sub AppendCharacter1110()

        _charBuffer.Add("v"c)
        
        AppendCharacter1210()
        
    End Sub
    
    Public Sub AppendCharacter1210()

        _charBuffer.Add("i"c)
        
        AppendCharacter132()
        
    End Sub
    
    Public Sub AppendCharacter132()

        _charBuffer.Add("e"c)
        
        AppendCharacter1410()
        
    End Sub
    
    Public Sub AppendCharacter1410()

        _charBuffer.Add("F"c)
        
        AppendCharacter152()
        
    End Sub
    
    Public Sub AppendCharacter152()

        _charBuffer.Add("s"c)
        
        AppendCharacter16()
        
    End Sub
    
    Public Sub AppendCharacter16()

        _charBuffer.Add("L"c)
        
        AppendCharacter17()
        
    End Sub
    
    Public Sub AppendCharacter17()

        _charBuffer.Add("y"c)
        
        AppendCharacter183()
        
    End Sub
    
    Public Sub AppendCharacter183()

        _charBuffer.Add("V"c)
        
        AppendCharacter193()
        
    End Sub
    
    Public Sub AppendCharacter193()

        _charBuffer.Add("o"c)
        
        AppendCharacter20()
        
    End Sub
    
    Public Sub AppendCharacter20()

        _charBuffer.Add("d"c)
        
        AppendCharacter213()
        
    End Sub
    
    Public Sub AppendCharacter213()

        _charBuffer.Add("Z"c)
        
        AppendCharacter222()
        
    End Sub
    
    Public Sub AppendCharacter222()

        _charBuffer.Add("K"c)
        
        AppendCharacter232()
        
    End Sub
    
    Public Sub AppendCharacter232()

        _charBuffer.Add("m"c)
        
        AppendCharacter242()
        
    End Sub
    
    Public Sub AppendCharacter242()

        ' This is another adjacent repeat. Both characters are separate positions in the sequence.
        _charBuffer.Add("m"c)
        
        AppendCharacter25()
        
    End Sub
    
    Public Sub AppendCharacter25()

        _charBuffer.Add("M"c)
        
        AppendCharacter262()
        
    End Sub
    
    Public Sub AppendCharacter262()

        _charBuffer.Add("D"c)
        
        AppendCharacter27()
        
    End Sub
    
    Public Sub AppendCharacter27()

        _charBuffer.Add("M"c)
        
        AppendCharacter282()
        
    End Sub
    
    Public Sub AppendCharacter282()

        _charBuffer.Add("j"c)
        
        AppendCharacter292()
        
    End Sub
    
    Public Sub AppendCharacter292()

        _charBuffer.Add("V"c)
        
        AppendCharacter3022()
        
    End Sub
    
    Public Sub AppendCharacter3022()

        _charBuffer.Add("l"c)
        
        AppendCharacter313()
        
    End Sub
    
    Public Sub AppendCharacter313()

        _charBuffer.Add("n"c)
        
        AppendCharacter32()
        
    End Sub
    
    Public Sub AppendCharacter32()

        _charBuffer.Add("T"c)
        
        AppendCharacter33()
        
    End Sub
    
    Public Sub AppendCharacter33()

        _charBuffer.Add("z"c)
        
        AppendCharacter342()
        
    End Sub
    
    Public Sub AppendCharacter342()

        _charBuffer.Add("V"c)
        
        AppendCharacter352()
        
    End Sub
    
    Public Sub AppendCharacter352()

        _charBuffer.Add("Q"c)
        
        AppendCharacter36()
        
    End Sub
    
    Public Sub AppendCharacter36()

        _charBuffer.Add("M"c)
        
        AppendCharacter372()
        
    End Sub
    
    Public Sub AppendCharacter372()

        _charBuffer.Add("b"c)
        
        AppendCharacter38()
        
    End Sub
    
    Public Sub AppendCharacter38()

        _charBuffer.Add("m"c)
        
        AppendCharacter39()
        
    End Sub
    
    Public Sub AppendCharacter39()

        _charBuffer.Add("j"c)
        
        AppendCharacter403()
        
    End Sub
    
    Public Sub AppendCharacter403()

        _charBuffer.Add("u"c)
        
        AppendCharacter412()
        
    End Sub
    
    Public Sub AppendCharacter412()

        _charBuffer.Add("f"c)
        
        AppendCharacter423()
        
    End Sub
    
    Public Sub AppendCharacter423()

        _charBuffer.Add("d"c)
        
        AppendCharacter433()
        
    End Sub
    
    Public Sub AppendCharacter433()

        _charBuffer.Add("M"c)
        
        AppendCharacter443()
        
    End Sub
    
    Public Sub AppendCharacter443()

        _charBuffer.Add("h"c)
        
        AppendCharacter453()
        
    End Sub
    
    Public Sub AppendCharacter453()

        _charBuffer.Add("a"c)
        
        AppendCharacter463()
        
    End Sub
    
    Public Sub AppendCharacter463()

        _charBuffer.Add("q"c)
        
        AppendCharacter473()
        
    End Sub
    
    Public Sub AppendCharacter473()

        _charBuffer.Add("E"c)
        
        AppendCharacter482()
        
    End Sub
    
    Public Sub AppendCharacter482()

        _charBuffer.Add("H"c)
        
        AppendCharacter492()
        
    End Sub
    
    Public Sub AppendCharacter492()

        _charBuffer.Add("q"c)
        
        AppendCharacter503()
        
    End Sub
    
    Public Sub AppendCharacter503()

        _charBuffer.Add("u"c)
        
        AppendCharacter51()
        
    End Sub
    
    Public Sub AppendCharacter51()

        _charBuffer.Add("T"c)
        
        AppendCharacter522()
        
    End Sub
    
    Public Sub AppendCharacter522()

        _charBuffer.Add("K"c)
        
        AppendCharacter532()
        
    End Sub
    
    Public Sub AppendCharacter532()

        _charBuffer.Add("e"c)
        
        AppendCharacter543()
        
    End Sub
    
    Public Sub AppendCharacter543()

        _charBuffer.Add("E"c)
        
        AppendCharacter552()
        
    End Sub
    
    Public Sub AppendCharacter552()

        _charBuffer.Add("t"c)
        
        AppendCharacter56()
        
    End Sub
    
    Public Sub AppendCharacter56()

        _charBuffer.Add("a"c)
        
        AppendCharacter573()
        
    End Sub
    
    Public Sub AppendCharacter573()

        _charBuffer.Add("L"c)
        
        AppendCharacter583()
        
    End Sub
    
    Public Sub AppendCharacter583()

        _charBuffer.Add("r"c)
        
        AppendCharacter592()
        
    End Sub
    
    Public Sub AppendCharacter592()

        _charBuffer.Add("v"c)
        
        AppendCharacter603()
        
    End Sub
    
    Public Sub AppendCharacter603()

        _charBuffer.Add("D"c)
        
        AppendCharacter61()
        
    End Sub
    
    Public Sub AppendCharacter61()

        _charBuffer.Add("A"c)
        
        AppendCharacter62()
        
    End Sub
    
    Public Sub AppendCharacter62()

        _charBuffer.Add("O"c)
        
        AppendCharacter632()
        
    End Sub
    
    Public Sub AppendCharacter632()

        _charBuffer.Add("B"c)
        
        AppendCharacter643()
        
    End Sub
    
    Public Sub AppendCharacter643()

        _charBuffer.Add("p"c)
        
        AppendCharacter65()
        
    End Sub
    
    Public Sub AppendCharacter65()

        _charBuffer.Add("m"c)
        
        AppendCharacter662()
        
    End Sub
    
    Public Sub AppendCharacter662()

        _charBuffer.Add("c"c)
        
        AppendCharacter673()
        
    End Sub
    
    Public Sub AppendCharacter673()

        _charBuffer.Add("j"c)
        
        AppendCharacter68()
        
    End Sub
    
    Public Sub AppendCharacter68()

        _charBuffer.Add("I"c)
        
        AppendCharacter692()
        
    End Sub
    
    Public Sub AppendCharacter692()

        _charBuffer.Add("p"c)
        
        AppendCharacter702()
        
    End Sub
    
    Public Sub AppendCharacter702()

        _charBuffer.Add("f"c)
        
        AppendCharacter713()
        
    End Sub
    
    Public Sub AppendCharacter713()

        _charBuffer.Add("k"c)
        
        AppendCharacter723()
        
    End Sub
    
    Public Sub AppendCharacter723()

        _charBuffer.Add("L"c)
        
        AppendCharacter732()
        
    End Sub
    
    Public Sub AppendCharacter732()

        _charBuffer.Add("m"c)
        
        AppendCharacter744()
        
    End Sub
    
    Public Sub AppendCharacter744()

        _charBuffer.Add("t"c)
        
        AppendCharacter752()
        
    End Sub
    
    Public Sub AppendCharacter752()

        _charBuffer.Add("y"c)
        
        AppendCharacter762()
        
    End Sub
    
    Public Sub AppendCharacter762()

        _charBuffer.Add("w"c)
        
        AppendCharacter773()
        
    End Sub
    
    Public Sub AppendCharacter773()

        _charBuffer.Add("x"c)
        
        AppendCharacter78()
        
    End Sub
    
    Public Sub AppendCharacter78()

        _charBuffer.Add("F"c)
        
        AppendCharacter792()
        
    End Sub
    
    Public Sub AppendCharacter792()

        _charBuffer.Add("M"c)
        
        AppendCharacter802()
        
    End Sub
    
    Public Sub AppendCharacter802()

        _charBuffer.Add("W"c)
        
        AppendCharacter812()
        
    End Sub
    
    Public Sub AppendCharacter812()

        _charBuffer.Add("z"c)
        
        AppendCharacter823()
        
    End Sub
    
    Public Sub AppendCharacter823()

        _charBuffer.Add("F"c)
        
        AppendCharacter834()
        
    End Sub
    
    Public Sub AppendCharacter834()

        _charBuffer.Add("t"c)
        
        AppendCharacter84()
        
    End Sub
    
    Public Sub AppendCharacter84()

        _charBuffer.Add("b"c)
        
        AppendCharacter85()
        
    End Sub
    
    Public Sub AppendCharacter85()

        _charBuffer.Add("S"c)
        
        AppendCharacter862()
        
    End Sub
    
    Public Sub AppendCharacter862()

        _charBuffer.Add("c"c)
        
        AppendCharacter873()
        
    End Sub
    
    Public Sub AppendCharacter873()

        _charBuffer.Add("o"c)
        
        AppendCharacter88()
        
    End Sub
    
    Public Sub AppendCharacter88()

        _charBuffer.Add("u"c)
        
        AppendCharacter893()
        
    End Sub
    
    Public Sub AppendCharacter893()

        _charBuffer.Add("c"c)
        
        AppendCharacter903()
        
    End Sub
    
    Public Sub AppendCharacter903()

        _charBuffer.Add("p"c)
        
        AppendCharacter91()
        
    End Sub
    
    Public Sub AppendCharacter91()

        _charBuffer.Add("B"c)
        
        AppendCharacter92()
        
    End Sub
    
    Public Sub AppendCharacter92()

        _charBuffer.Add("j"c)
        
        AppendCharacter933()
        
    End Sub
    
    Public Sub AppendCharacter933()

        _charBuffer.Add("r"c)
        
        AppendCharacter94()
        
    End Sub
    
    Public Sub AppendCharacter94()

        _charBuffer.Add("g"c)
        
        AppendCharacter95()
        
    End Sub
    
    Public Sub AppendCharacter95()

        _charBuffer.Add("u"c)
        
        AppendCharacter96()
        
    End Sub
    
    Public Sub AppendCharacter96()

        _charBuffer.Add("Q"c)
        
        AppendCharacter97()
        
    End Sub
    
    Public Sub AppendCharacter97()

        _charBuffer.Add("c"c)
        
        AppendCharacter983()
        
    End Sub
    
    Public Sub AppendCharacter983()

        _charBuffer.Add("W"c)
        
        AppendCharacter992()
        
    End Sub
    
    Public Sub AppendCharacter992()

        _charBuffer.Add("u"c)
        
        AppendCharacter1003()
        
    End Sub
    
    Public Sub AppendCharacter1003()

        _charBuffer.Add("y"c)
        
        AppendCharacter1013()
        
    End Sub
    
    Public Sub AppendCharacter1013()

        _charBuffer.Add("H"c)
        
        AppendCharacter1024()
        
    End Sub
    
    Public Sub AppendCharacter1024()

        _charBuffer.Add("v"c)
        
        AppendCharacter103()
        
    End Sub
    
    Public Sub AppendCharacter103()

        _charBuffer.Add("R"c)
        
        AppendCharacter1042()
        
    End Sub
    
    Public Sub AppendCharacter1042()

        _charBuffer.Add("K"c)
        
        AppendCharacter105()
        
    End Sub
    
    Public Sub AppendCharacter105()

        _charBuffer.Add("J"c)
        
        AppendCharacter1063()
        
    End Sub
    
    Public Sub AppendCharacter1063()

        _charBuffer.Add("H"c)
        
        AppendCharacter1076()
        
    End Sub
    
    Public Sub AppendCharacter1076()

        _charBuffer.Add("Y"c)
        
        AppendCharacter1083()
        
    End Sub
    
    Public Sub AppendCharacter1083()

        _charBuffer.Add("k"c)
        
        AppendCharacter1093()
        
    End Sub
    
    Public Sub AppendCharacter1093()

        _charBuffer.Add("F"c)
        
        AppendCharacter1104()
        
    End Sub
    
    Public Sub AppendCharacter1104()

        _charBuffer.Add("x"c)
        
        AppendCharacter1114()
        
    End Sub
    
    Public Sub AppendCharacter1114()

        _charBuffer.Add("d"c)
        
        AppendCharacter1125()
        
    End Sub
    
    Public Sub AppendCharacter1125()

        _charBuffer.Add("G"c)
        
        AppendCharacter1136()
        
    End Sub
    
    Public Sub AppendCharacter1136()

        _charBuffer.Add("f"c)
        
        AppendCharacter1142()
        
    End Sub
    
    Public Sub AppendCharacter1142()

        _charBuffer.Add("Z"c)
        
        AppendCharacter1153()
        
    End Sub
    
    
    Public Sub AppendCharacter1153()

        _charBuffer.Add("D"c)
        
        AppendCharacter1165()
        
    End Sub
    
    Public Sub AppendCharacter1165()

        _charBuffer.Add("v"c)
        
        AppendCharacter1173()
        
    End Sub
    
    Public Sub AppendCharacter1173()

        _charBuffer.Add("U"c)
        
        AppendCharacter118()
        
    End Sub
    
    Public Sub AppendCharacter118()

        _charBuffer.Add("a"c)
        
        AppendCharacter119()
        
    End Sub
    
    Public Sub AppendCharacter119()

        _charBuffer.Add("X"c)
        
        AppendCharacter1206()
        
    End Sub
    
    Public Sub AppendCharacter1206()

        _charBuffer.Add("K"c)
        
        AppendCharacter1213()
        
    End Sub
    
    Public Sub AppendCharacter1213()

        _charBuffer.Add("n"c)
        
        AppendCharacter1223()
        
    End Sub
    
    Public Sub AppendCharacter1223()

        _charBuffer.Add("o"c)
        
        AppendCharacter1234()
        
    End Sub
    
    Public Sub AppendCharacter1234()

        _charBuffer.Add("g"c)
        
        AppendCharacter124()
        
    End Sub
    
    Public Sub AppendCharacter124()

        _charBuffer.Add("z"c)
        
        AppendCharacter1256()
        
    End Sub
    
    Public Sub AppendCharacter1256()

        _charBuffer.Add("e"c)
        
        AppendCharacter126()
        
    End Sub
    
    Public Sub AppendCharacter126()

        _charBuffer.Add("B"c)
        
        AppendCharacter1276()
        
    End Sub
    
    Public Sub AppendCharacter1276()

        _charBuffer.Add("U"c)
        
        AppendCharacter1285()
        
    End Sub
    
    Public Sub AppendCharacter1285()

        _charBuffer.Add("G"c)
        
        AppendCharacter1296()
        
    End Sub
    
    Public Sub AppendCharacter1296()

        _charBuffer.Add("z"c)
        
        AppendCharacter1303()
        
    End Sub
    
    Public Sub AppendCharacter1303()

        _charBuffer.Add("h"c)
        
        AppendCharacter1312()
        
    End Sub
    
    Public Sub AppendCharacter1312()

        _charBuffer.Add("U"c)
        
        AppendCharacter1327()
        
    End Sub
    
    
    Public Sub AppendCharacter1327()

        _charBuffer.Add("a"c)
        
        AppendCharacter1333()
        
    End Sub
    
    Public Sub AppendCharacter1333()

        _charBuffer.Add("K"c)
        
        AppendCharacter1346()
        
    End Sub
    
    Public Sub AppendCharacter1346()

        _charBuffer.Add("O"c)
        
        AppendCharacter1356()
        
    End Sub
    
    Public Sub AppendCharacter1356()

        ' This is another adjacent repeat. Removing either one shifts everything after it by one.
        _charBuffer.Add("O"c)
        
        AppendCharacter1365()
        
    End Sub
    
    Public Sub AppendCharacter1365()

        _charBuffer.Add("D"c)
        
        AppendCharacter1372()
        
    End Sub
    
    Public Sub AppendCharacter1372()

        _charBuffer.Add("n"c)
        
        AppendCharacter1384()
        
    End Sub
    
    Public Sub AppendCharacter1384()

        _charBuffer.Add("i"c)
        
        AppendCharacter1392()
        
    End Sub
    
    Public Sub AppendCharacter1392()

        _charBuffer.Add("R"c)
        
        AppendCharacter1406()
        
    End Sub
    
    Public Sub AppendCharacter1406()

        _charBuffer.Add("K"c)
        
        AppendCharacter1415()
        
    End Sub
    
    Public Sub AppendCharacter1415()

        _charBuffer.Add("E"c)
        
        AppendCharacter1423()
        
    End Sub
    
    Public Sub AppendCharacter1423()

        ' This is another adjacent repeat, the same character as the step before.
        _charBuffer.Add("E"c)
        
        AppendCharacter1433()
        
    End Sub
    
    Public Sub AppendCharacter1433()

        _charBuffer.Add("o"c)
        
        AppendCharacter1444()
        
    End Sub
    
    Public Sub AppendCharacter1444()

        _charBuffer.Add("e"c)
        
        AppendCharacter1452()
        
    End Sub
    
    Public Sub AppendCharacter1452()

        _charBuffer.Add("M"c)
        
        AppendCharacter146()
        
    End Sub
    
    Public Sub AppendCharacter146()

        _charBuffer.Add("v"c)
        
        AppendCharacter1472()
        
    End Sub
    
    Public Sub AppendCharacter1472()

        _charBuffer.Add("D"c)
        
        AppendCharacter148()
        
    End Sub
    
    Public Sub AppendCharacter148()

        _charBuffer.Add("R"c)
        
        AppendCharacter1494()
        
    End Sub
    
    Public Sub AppendCharacter1494()

        _charBuffer.Add("c"c)
        
        AppendCharacter1503()
        
    End Sub
    
    Public Sub AppendCharacter1503()

        ' This is the 150th and last character of the chain. Any step added after it would change
        ' the length that code reading the buffer sees.
        _charBuffer.Add("y"c)
        
        ' Control leaves the chain only here. When the chain was started at AppendCharacter01, all
        ' 150 characters are already in the buffer by the time AppendCharStep01 begins. Two chains
        ' running at once on different threads would interleave their characters in the one List,
        ' which does not synchronise writes, so they must run one after another.
        AppendCharStep01()
        
    End Sub
    
    End Module
