Partial Module Module1


    ''' <summary>
    ''' Head of this chain. Each step adds exactly one character and then calls the next, so one
    ''' call here adds 151 characters, in call order, before control moves on to
    ''' AppendCharStep00115. Every step is Public, and starting at any later step gives only the
    ''' tail of the key.
    ''' </summary>
    Public Sub AppendCharStep00110()
        ' The Add comes before the call on purpose. If the two lines were swapped in one step,
        ' that step's character would land after everything the rest of the chain adds. If they
        ' were swapped in every step, the whole sequence would come out reversed.
        _charBuffer.Add("n"c)
        ' Each call nests inside the one before it, so nothing returns until the chain ends, and
        ' the stack holds one frame per step, about 151 here. An exception in any later step
        ' unwinds through all of them and leaves the characters added so far in the buffer.
        AppendCharStep00210()
    End Sub

    Public Sub AppendCharStep00210()
        _charBuffer.Add("p"c)
        ' The step names follow no fixed numbering, so each call must match its successor's name
        ' exactly. To rename or insert a step, edit only the single caller that comes before it.
        AppendCharStep003()
    End Sub
    Public Sub AppendCharStep003()
        _charBuffer.Add("A"c)
        AppendCharStep0048()
    End Sub

    Public Sub AppendCharStep0048()
        _charBuffer.Add("x"c)
        AppendCharStep00514()
    End Sub

    Public Sub AppendCharStep00514()
        _charBuffer.Add("O"c)
        AppendCharStep00611()
    End Sub
    Public Sub AppendCharStep00611()
        _charBuffer.Add("L"c)
        AppendCharStep00714()
    End Sub
    Public Sub AppendCharStep00714()
        _charBuffer.Add("U"c)
        AppendCharStep00810()
    End Sub
    Public Sub AppendCharStep00810()
        _charBuffer.Add("C"c)
        AppendCharStep0098()
    End Sub
    Public Sub AppendCharStep0098()
        _charBuffer.Add("v"c)
        AppendCharStep01016()
    End Sub
    Public Sub AppendCharStep01016()
        _charBuffer.Add("I"c)
        AppendCharStep01114()
    End Sub
    Public Sub AppendCharStep01114()
        _charBuffer.Add("l"c)
        AppendCharStep0122()
    End Sub
    Public Sub AppendCharStep0122()
        _charBuffer.Add("I"c)
        AppendCharStep01312()
    End Sub
    Public Sub AppendCharStep01312()
        _charBuffer.Add("f"c)
        AppendCharStep0148()
    End Sub
    Public Sub AppendCharStep0148()
        _charBuffer.Add("E"c)
        AppendCharStep01514()
    End Sub
    Public Sub AppendCharStep01514()
        _charBuffer.Add("r"c)
        AppendCharStep0167()
    End Sub
    Public Sub AppendCharStep0167()
        _charBuffer.Add("s"c)
        AppendCharStep0175()
    End Sub
    Public Sub AppendCharStep0175()
        _charBuffer.Add("w"c)
        AppendCharStep0187()
    End Sub
    Public Sub AppendCharStep0187()
        _charBuffer.Add("p"c)
        AppendCharStep01915()
    End Sub
    Public Sub AppendCharStep01915()
        _charBuffer.Add("g"c)
        AppendCharStep0205()
    End Sub
    Public Sub AppendCharStep0205()
        _charBuffer.Add("e"c)
        AppendCharStep0216()
    End Sub
    Public Sub AppendCharStep0216()
        _charBuffer.Add("w"c)
        AppendCharStep02212()
    End Sub
    Public Sub AppendCharStep02212()
        _charBuffer.Add("H"c)
        AppendCharStep02313()
    End Sub
    Public Sub AppendCharStep02313()
        _charBuffer.Add("K"c)
        AppendCharStep02411()
    End Sub
    Public Sub AppendCharStep02411()
        _charBuffer.Add("L"c)
        AppendCharStep0257()
    End Sub
    Public Sub AppendCharStep0257()
        _charBuffer.Add("n"c)
        AppendCharStep026()
    End Sub
    Public Sub AppendCharStep026()
        _charBuffer.Add("x"c)
        AppendCharStep0279()
    End Sub
    Public Sub AppendCharStep0279()
        _charBuffer.Add("P"c)
        AppendCharStep02812()
    End Sub
    Public Sub AppendCharStep02812()
        _charBuffer.Add("F"c)
        AppendCharStep02913()
    End Sub
    Public Sub AppendCharStep02913()
        _charBuffer.Add("F"c)
        AppendCharStep03010()
    End Sub
    Public Sub AppendCharStep03010()
        _charBuffer.Add("y"c)
        AppendCharStep03112()
    End Sub
    Public Sub AppendCharStep03112()
        _charBuffer.Add("k"c)
        AppendCharStep0326()
    End Sub
    Public Sub AppendCharStep0326()
        _charBuffer.Add("X"c)
        AppendCharStep0338()
    End Sub
    Public Sub AppendCharStep0338()
        _charBuffer.Add("r"c)
        AppendCharStep0344()
    End Sub
    Public Sub AppendCharStep0344()
        _charBuffer.Add("S"c)
        AppendCharStep0353()
    End Sub
    Public Sub AppendCharStep0353()
        _charBuffer.Add("K"c)
        AppendCharStep0368()
    End Sub
    Public Sub AppendCharStep0368()
        _charBuffer.Add("q"c)
        AppendCharStep03712()
    End Sub
    Public Sub AppendCharStep03712()
        _charBuffer.Add("z"c)
        AppendCharStep03810()
    End Sub
    Public Sub AppendCharStep03810()
        _charBuffer.Add("E"c)
        AppendCharStep0393()
    End Sub
    Public Sub AppendCharStep0393()
        _charBuffer.Add("G"c)
        AppendCharStep0408()
    End Sub
    Public Sub AppendCharStep0408()
        _charBuffer.Add("U"c)
        AppendCharStep04115()
    End Sub
    Public Sub AppendCharStep04115()
        _charBuffer.Add("k"c)
        AppendCharStep0423()
    End Sub
    Public Sub AppendCharStep0423()
        _charBuffer.Add("K"c)
        AppendCharStep0434()
    End Sub
    Public Sub AppendCharStep0434()
        _charBuffer.Add("z"c)
        AppendCharStep04414()
    End Sub
    Public Sub AppendCharStep04414()
        _charBuffer.Add("v"c)
        AppendCharStep0453()
    End Sub
    Public Sub AppendCharStep0453()
        _charBuffer.Add("B"c)
        AppendCharStep04616()
    End Sub
    Public Sub AppendCharStep04616()
        _charBuffer.Add("t"c)
        AppendCharStep04710()
    End Sub
    Public Sub AppendCharStep04710()
        _charBuffer.Add("H"c)
        AppendCharStep04817()
    End Sub
    Public Sub AppendCharStep04817()
        _charBuffer.Add("E"c)
        AppendCharStep04911()
    End Sub
    Public Sub AppendCharStep04911()
        _charBuffer.Add("M"c)
        AppendCharStep0509()
    End Sub
    Public Sub AppendCharStep0509()
        _charBuffer.Add("n"c)
        AppendCharStep05112()
    End Sub
    Public Sub AppendCharStep05112()
        _charBuffer.Add("s"c)
        AppendCharStep0527()
    End Sub
    Public Sub AppendCharStep0527()
        _charBuffer.Add("x"c)
        AppendCharStep05316()
    End Sub
    Public Sub AppendCharStep05316()
        _charBuffer.Add("i"c)
        AppendCharStep05412()
    End Sub
    Public Sub AppendCharStep05412()
        _charBuffer.Add("P"c)
        AppendCharStep0557()
    End Sub
    Public Sub AppendCharStep0557()
        _charBuffer.Add("U"c)
        AppendCharStep0566()
    End Sub
    Public Sub AppendCharStep0566()
        _charBuffer.Add("g"c)
        AppendCharStep0577()
    End Sub
    Public Sub AppendCharStep0577()
        _charBuffer.Add("f"c)
        AppendCharStep05817()
    End Sub
    Public Sub AppendCharStep05817()
        _charBuffer.Add("o"c)
        AppendCharStep0599()
    End Sub
    Public Sub AppendCharStep0599()
        _charBuffer.Add("J"c)
        AppendCharStep0603()
    End Sub
    Public Sub AppendCharStep0603()
        _charBuffer.Add("Q"c)
        AppendCharStep06115()
    End Sub
    Public Sub AppendCharStep06115()
        _charBuffer.Add("v"c)
        AppendCharStep0623()
    End Sub
    Public Sub AppendCharStep0623()
        _charBuffer.Add("O"c)
        AppendCharStep0637()
    End Sub
    Public Sub AppendCharStep0637()
        _charBuffer.Add("w"c)
        AppendCharStep0645()
    End Sub
    ''' <summary>
    ''' This step and the one before it add the same character, and both count. Merging them would
    ''' shorten the key by one and shift every later character.
    ''' </summary>
    Public Sub AppendCharStep0645()
        _charBuffer.Add("w"c)
        AppendCharStep06510()
    End Sub
    Public Sub AppendCharStep06510()
        _charBuffer.Add("Y"c)
        AppendCharStep06611()
    End Sub
    Public Sub AppendCharStep06611()
        _charBuffer.Add("O"c)
        AppendCharStep06714()
    End Sub
    Public Sub AppendCharStep06714()
        _charBuffer.Add("Q"c)
        AppendCharStep0688()
    End Sub
    Public Sub AppendCharStep0688()
        _charBuffer.Add("M"c)
        AppendCharStep0696()
    End Sub
    Public Sub AppendCharStep0696()
        _charBuffer.Add("t"c)
        AppendCharStep0704()
    End Sub
    Public Sub AppendCharStep0704()
        _charBuffer.Add("B"c)
        AppendCharStep0716()
    End Sub
    Public Sub AppendCharStep0716()
        _charBuffer.Add("t"c)
        AppendCharStep0725()
    End Sub
    Public Sub AppendCharStep0725()
        _charBuffer.Add("s"c)
        AppendCharStep0737()
    End Sub
    Public Sub AppendCharStep0737()
        _charBuffer.Add("j"c)
        AppendCharStep07414()
    End Sub
    Public Sub AppendCharStep07414()
        _charBuffer.Add("M"c)
        AppendCharStep0758()
    End Sub
    Public Sub AppendCharStep0758()
        _charBuffer.Add("t"c)
        AppendCharStep0766()
    End Sub
    Public Sub AppendCharStep0766()
        _charBuffer.Add("m"c)
        AppendCharStep0773()
    End Sub
    Public Sub AppendCharStep0773()
        _charBuffer.Add("H"c)
        AppendCharStep0786()
    End Sub
    Public Sub AppendCharStep0786()
        _charBuffer.Add("O"c)
        AppendCharStep07917()
    End Sub
    Public Sub AppendCharStep07917()
        _charBuffer.Add("K"c)
        AppendCharStep08017()
    End Sub
    Public Sub AppendCharStep08017()
        _charBuffer.Add("u"c)
        AppendCharStep0815()
    End Sub
    Public Sub AppendCharStep0815()
        _charBuffer.Add("q"c)
        AppendCharStep08215()
    End Sub
    Public Sub AppendCharStep08215()
        _charBuffer.Add("K"c)
        AppendCharStep08313()
    End Sub
    Public Sub AppendCharStep08313()
        _charBuffer.Add("t"c)
        AppendCharStep08412()
    End Sub
    Public Sub AppendCharStep08412()
        _charBuffer.Add("S"c)
        AppendCharStep0854()
    End Sub
    Public Sub AppendCharStep0854()
        _charBuffer.Add("G"c)
        AppendCharStep0862()
    End Sub
    Public Sub AppendCharStep0862()
        _charBuffer.Add("m"c)
        AppendCharStep08713()
    End Sub
    Public Sub AppendCharStep08713()
        _charBuffer.Add("p"c)
        AppendCharStep0888()
    End Sub
    Public Sub AppendCharStep0888()
        _charBuffer.Add("b"c)
        AppendCharStep0898()
    End Sub
    Public Sub AppendCharStep0898()
        _charBuffer.Add("y"c)
        AppendCharStep0908()
    End Sub
    Public Sub AppendCharStep0908()
        _charBuffer.Add("d"c)
        AppendCharStep09110()
    End Sub
    Public Sub AppendCharStep09110()
        _charBuffer.Add("L"c)
        AppendCharStep0924()
    End Sub
    ''' <summary>
    ''' Another repeated pair of adjacent characters. The buffer keeps duplicates, so each step is
    ''' one position in the key.
    ''' </summary>
    Public Sub AppendCharStep0924()
        _charBuffer.Add("L"c)
        AppendCharStep09314()
    End Sub
    Public Sub AppendCharStep09314()
        _charBuffer.Add("u"c)
        AppendCharStep0948()
    End Sub
    Public Sub AppendCharStep0948()
        _charBuffer.Add("p"c)
        AppendCharStep095()
    End Sub
    Public Sub AppendCharStep095()
        _charBuffer.Add("Z"c)
        AppendCharStep0964()
    End Sub
    Public Sub AppendCharStep0964()
        _charBuffer.Add("V"c)
        AppendCharStep0976()
    End Sub
    Public Sub AppendCharStep0976()
        _charBuffer.Add("N"c)
        AppendCharStep09810()
    End Sub
    Public Sub AppendCharStep09810()
        _charBuffer.Add("C"c)
        AppendCharStep0998()
    End Sub
    Public Sub AppendCharStep0998()
        _charBuffer.Add("X"c)
        AppendCharStep1007()
    End Sub
    Public Sub AppendCharStep1007()
        _charBuffer.Add("m"c)
        AppendCharStep101()
    End Sub
    Public Sub AppendCharStep101()
        _charBuffer.Add("c"c)
        AppendCharStep10225()
    End Sub
    Public Sub AppendCharStep10225()
        _charBuffer.Add("u"c)
        AppendCharStep10321()
    End Sub
    Public Sub AppendCharStep10321()
        _charBuffer.Add("L"c)
        AppendCharStep10423()
    End Sub
    Public Sub AppendCharStep10423()
        _charBuffer.Add("L"c)
        AppendCharStep10516()
    End Sub
    Public Sub AppendCharStep10516()
        _charBuffer.Add("u"c)
        AppendCharStep10625()
    End Sub
    Public Sub AppendCharStep10625()
        _charBuffer.Add("z"c)
        AppendCharStep10717()
    End Sub
    Public Sub AppendCharStep10717()
        _charBuffer.Add("O"c)
        AppendCharStep10815()
    End Sub
    Public Sub AppendCharStep10815()
        _charBuffer.Add("V"c)
        AppendCharStep10918()
    End Sub
    Public Sub AppendCharStep10918()
        _charBuffer.Add("W"c)
        AppendCharStep1102()
    End Sub
    Public Sub AppendCharStep1102()
        _charBuffer.Add("i"c)
        AppendCharStep1118()
    End Sub
    Public Sub AppendCharStep1118()
        _charBuffer.Add("Z"c)
        AppendCharStep11217()
    End Sub
    Public Sub AppendCharStep11217()
        _charBuffer.Add("Q"c)
        AppendCharStep11322()
    End Sub
    Public Sub AppendCharStep11322()
        _charBuffer.Add("e"c)
        AppendCharStep11416()
    End Sub
    Public Sub AppendCharStep11416()
        _charBuffer.Add("P"c)
        AppendCharStep1159()
    End Sub
    Public Sub AppendCharStep1159()
        _charBuffer.Add("a"c)
        AppendCharStep1168()
    End Sub
    Public Sub AppendCharStep1168()
        _charBuffer.Add("k"c)
        AppendCharStep11711()
    End Sub
    Public Sub AppendCharStep11711()
        _charBuffer.Add("V"c)
        AppendCharStep11816()
    End Sub
    Public Sub AppendCharStep11816()
        _charBuffer.Add("e"c)
        AppendCharStep1194()
    End Sub
    Public Sub AppendCharStep1194()
        _charBuffer.Add("q"c)
        AppendCharStep1205()
    End Sub
    Public Sub AppendCharStep1205()
        _charBuffer.Add("l"c)
        AppendCharStep12111()
    End Sub
    Public Sub AppendCharStep12111()
        _charBuffer.Add("Z"c)
        AppendCharStep12217()
    End Sub
    Public Sub AppendCharStep12217()
        _charBuffer.Add("o"c)
        AppendCharStep12311()
    End Sub
    Public Sub AppendCharStep12311()
        _charBuffer.Add("O"c)
        AppendCharStep12422()
    End Sub
    Public Sub AppendCharStep12422()
        _charBuffer.Add("Q"c)
        AppendCharStep1258()
    End Sub
    Public Sub AppendCharStep1258()
        _charBuffer.Add("p"c)
        AppendCharStep1262()
    End Sub
    Public Sub AppendCharStep1262()
        _charBuffer.Add("h"c)
        AppendCharStep12725()
    End Sub
    Public Sub AppendCharStep12725()
        _charBuffer.Add("y"c)
        AppendCharStep128()
    End Sub
    Public Sub AppendCharStep128()
        _charBuffer.Add("t"c)
        AppendCharStep129()
    End Sub
    Public Sub AppendCharStep129()
        _charBuffer.Add("n"c)
        AppendCharStep13014()
    End Sub
    Public Sub AppendCharStep13014()
        _charBuffer.Add("X"c)
        AppendCharStep1317()
    End Sub
    Public Sub AppendCharStep1317()
        _charBuffer.Add("Y"c)
        AppendCharStep13214()
    End Sub
    Public Sub AppendCharStep13214()
        _charBuffer.Add("F"c)
        AppendCharStep13324()
    End Sub
    Public Sub AppendCharStep13324()
        _charBuffer.Add("q"c)
        AppendCharStep13410()
    End Sub
    Public Sub AppendCharStep13410()
        _charBuffer.Add("X"c)
        AppendCharStep13520()
    End Sub
    Public Sub AppendCharStep13520()
        _charBuffer.Add("R"c)
        AppendCharStep1367()
    End Sub
    Public Sub AppendCharStep1367()
        _charBuffer.Add("v"c)
        AppendCharStep13721()
    End Sub
    Public Sub AppendCharStep13721()
        _charBuffer.Add("z"c)
        AppendCharStep1387()
    End Sub
    Public Sub AppendCharStep1387()
        _charBuffer.Add("i"c)
        AppendCharStep1393()
    End Sub
    Public Sub AppendCharStep1393()
        _charBuffer.Add("Y"c)
        AppendCharStep14011()
    End Sub
    Public Sub AppendCharStep14011()
        _charBuffer.Add("G"c)
        AppendCharStep14110()
    End Sub
    Public Sub AppendCharStep14110()
        _charBuffer.Add("X"c)
        AppendCharStep1426()
    End Sub
    Public Sub AppendCharStep1426()
        _charBuffer.Add("T"c)
        AppendCharStep14311()
    End Sub
    Public Sub AppendCharStep14311()
        _charBuffer.Add("F"c)
        AppendCharStep14416()
    End Sub
    Public Sub AppendCharStep14416()
        _charBuffer.Add("P"c)
        AppendCharStep14515()
    End Sub
    Public Sub AppendCharStep14515()
        _charBuffer.Add("E"c)
        AppendCharStep1463()
    End Sub
    Public Sub AppendCharStep1463()
        _charBuffer.Add("u"c)
        AppendCharStep1473()
    End Sub
    Public Sub AppendCharStep1473()
        _charBuffer.Add("g"c)
        AppendCharStep14823()
    End Sub
    Public Sub AppendCharStep14823()
        _charBuffer.Add("f"c)
        AppendCharStep14913()
    End Sub
    Public Sub AppendCharStep14913()
        _charBuffer.Add("P"c)
        AppendCharStep15015()
    End Sub
    Public Sub AppendCharStep15015()
        _charBuffer.Add("o"c)
        AppendCharStep1514()
    End Sub
    ''' <summary>
    ''' Last step of this stretch, 151st in the chain. After it runs, the buffer has grown by 151
    ''' characters, for example from 0 to 151 on a fresh list. It hands off instead of returning, so
    ''' anything AppendCharStep00115 adds comes after these characters.
    ''' </summary>
    Public Sub AppendCharStep1514()
        _charBuffer.Add("A"c)
        AppendCharStep00115()
    End Sub
End Module
