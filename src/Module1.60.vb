Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Starting the chain at any other method in this module adds only a
    ''' tail of the key, and the result no longer matches a full run. One run adds 151 characters in
    ''' all: this method, 149 AppendChar steps, then FinishCollecting. On an empty list they land at
    ''' indices 0 through 150.
    ''' </summary>
    Sub StartCollecting()
        ' Adding before the next call is what puts the characters in key order. If the call came
        ' first, the characters would be added in reverse. This first character lands at index 0
        ' only if the list starts empty.
        _charBuffer.Add("E"c)
        ' Each step calls the next directly, with no loop or table. The key's order therefore
        ' lives only in which method each step calls, so renaming or removing one method breaks
        ' the chain after it. The chain nests 151 calls deep, and every frame stays open until the
        ' last step returns.
        AppendChar0024()
    End Sub

    ''' <summary>
    ''' Every step has the same shape: add exactly one character, then hand on to exactly one
    ''' successor. A step that adds two characters, or none, shifts every later index by one.
    ''' </summary>
    Sub AppendChar0024()
        _charBuffer.Add("r"c)
        AppendChar00311()
    End Sub

    Sub AppendChar00311()
        _charBuffer.Add("R"c)
        AppendChar0043()
    End Sub

    Sub AppendChar0043()
        _charBuffer.Add("x"c)
        AppendChar0057()
    End Sub

    Sub AppendChar0057()
        _charBuffer.Add("l"c)
        AppendChar0069()
    End Sub

    Sub AppendChar0069()
        _charBuffer.Add("b"c)
        AppendChar0073()
    End Sub

    Sub AppendChar0073()
        _charBuffer.Add("Z"c)
        AppendChar0087()
    End Sub

    Sub AppendChar0087()
        _charBuffer.Add("o"c)
        AppendChar0099()
    End Sub

    Sub AppendChar0099()
        _charBuffer.Add("t"c)
        AppendChar0102()
    End Sub

    Sub AppendChar0102()
        _charBuffer.Add("m"c)
        AppendChar0115()
    End Sub

    Sub AppendChar0115()
        _charBuffer.Add("J"c)
        AppendChar0124()
    End Sub

    Sub AppendChar0124()
        _charBuffer.Add("T"c)
        AppendChar0137()
    End Sub

    Sub AppendChar0137()
        _charBuffer.Add("p"c)
        AppendChar0147()
    End Sub

    Sub AppendChar0147()
        _charBuffer.Add("T"c)
        AppendChar0157()
    End Sub

    Sub AppendChar0157()
        _charBuffer.Add("L"c)
        AppendChar016()
    End Sub

    Sub AppendChar016()
        _charBuffer.Add("k"c)
        AppendChar0178()
    End Sub

    Sub AppendChar0178()
        _charBuffer.Add("c"c)
        AppendChar018()
    End Sub

    Sub AppendChar018()
        _charBuffer.Add("i"c)
        AppendChar01910()
    End Sub

    ''' <summary>
    ''' Duplicate characters are allowed. The same letter is added by several steps, so a
    ''' character's position, not its value, identifies the step that added it.
    ''' </summary>
    Sub AppendChar01910()
        _charBuffer.Add("K"c)
        AppendChar0205()
    End Sub

    Sub AppendChar0205()
        _charBuffer.Add("C"c)
        AppendChar0219()
    End Sub

    Sub AppendChar0219()
        _charBuffer.Add("z"c)
        AppendChar022()
    End Sub

    Sub AppendChar022()
        _charBuffer.Add("H"c)
        AppendChar0232()
    End Sub

    Sub AppendChar0232()
        _charBuffer.Add("G"c)
        AppendChar0247()
    End Sub

    Sub AppendChar0247()
        _charBuffer.Add("N"c)
        AppendChar02511()
    End Sub

    Sub AppendChar02511()
        _charBuffer.Add("r"c)
        AppendChar02610()
    End Sub

    Sub AppendChar02610()
        _charBuffer.Add("P"c)
        AppendChar0277()
    End Sub

    Sub AppendChar0277()
        _charBuffer.Add("a"c)
        AppendChar0282()
    End Sub

    Sub AppendChar0282()
        _charBuffer.Add("O"c)
        AppendChar02910()
    End Sub

    Sub AppendChar02910()
        _charBuffer.Add("f"c)
        AppendChar030()
    End Sub

    Sub AppendChar030()
        _charBuffer.Add("E"c)
        AppendChar031()
    End Sub

    Sub AppendChar031()
        _charBuffer.Add("B"c)
        AppendChar0322()
    End Sub

    Sub AppendChar0322()
        _charBuffer.Add("a"c)
        AppendChar03310()
    End Sub

    Sub AppendChar03310()
        _charBuffer.Add("k"c)
        AppendChar0347()
    End Sub

    Sub AppendChar0347()
        _charBuffer.Add("S"c)
        AppendChar0359()
    End Sub

    Sub AppendChar0359()
        _charBuffer.Add("V"c)
        AppendChar03611()
    End Sub

    Sub AppendChar03611()
        _charBuffer.Add("W"c)
        AppendChar0374()
    End Sub

    Sub AppendChar0374()
        _charBuffer.Add("C"c)
        AppendChar0387()
    End Sub

    Sub AppendChar0387()
        _charBuffer.Add("K"c)
        AppendChar0392()
    End Sub

    Sub AppendChar0392()
        _charBuffer.Add("b"c)
        AppendChar04010()
    End Sub

    Sub AppendChar04010()
        _charBuffer.Add("B"c)
        AppendChar0416()
    End Sub

    Sub AppendChar0416()
        _charBuffer.Add("n"c)
        AppendChar0424()
    End Sub

    Sub AppendChar0424()
        _charBuffer.Add("F"c)
        AppendChar0438()
    End Sub

    Sub AppendChar0438()
        _charBuffer.Add("s"c)
        AppendChar0442()
    End Sub

    Sub AppendChar0442()
        _charBuffer.Add("f"c)
        AppendChar0457()
    End Sub

    Sub AppendChar0457()
        _charBuffer.Add("c"c)
        AppendChar0466()
    End Sub

    Sub AppendChar0466()
        _charBuffer.Add("w"c)
        AppendChar0473()
    End Sub

    Sub AppendChar0473()
        _charBuffer.Add("i"c)
        AppendChar048()
    End Sub

    Sub AppendChar048()
        _charBuffer.Add("v"c)
        AppendChar0496()
    End Sub

    Sub AppendChar0496()
        _charBuffer.Add("o"c)
        AppendChar0507()
    End Sub

    Sub AppendChar0507()
        _charBuffer.Add("L"c)
        AppendChar0512()
    End Sub

    Sub AppendChar0512()
        _charBuffer.Add("w"c)
        AppendChar0527()
    End Sub

    Sub AppendChar0527()
        _charBuffer.Add("c"c)
        AppendChar0532()
    End Sub

    Sub AppendChar0532()
        _charBuffer.Add("A"c)
        AppendChar0544()
    End Sub

    Sub AppendChar0544()
        _charBuffer.Add("H"c)
        AppendChar0553()
    End Sub

    Sub AppendChar0553()
        _charBuffer.Add("B"c)
        AppendChar0564()
    End Sub

    Sub AppendChar0564()
        _charBuffer.Add("w"c)
        AppendChar0577()
    End Sub

    Sub AppendChar0577()
        _charBuffer.Add("l"c)
        AppendChar05810()
    End Sub

    Sub AppendChar05810()
        _charBuffer.Add("D"c)
        AppendChar0597()
    End Sub

    Sub AppendChar0597()
        _charBuffer.Add("F"c)
        AppendChar06011()
    End Sub

    Sub AppendChar06011()
        _charBuffer.Add("W"c)
        AppendChar0619()
    End Sub

    Sub AppendChar0619()
        _charBuffer.Add("A"c)
        AppendChar0623()
    End Sub

    Sub AppendChar0623()
        _charBuffer.Add("L"c)
        AppendChar063()
    End Sub

    Sub AppendChar063()
        _charBuffer.Add("I"c)
        AppendChar06411()
    End Sub

    Sub AppendChar06411()
        _charBuffer.Add("o"c)
        AppendChar0652()
    End Sub

    Sub AppendChar0652()
        _charBuffer.Add("l"c)
        AppendChar06610()
    End Sub

    Sub AppendChar06610()
        _charBuffer.Add("i"c)
        AppendChar067()
    End Sub

    Sub AppendChar067()
        _charBuffer.Add("i"c)
        AppendChar06811()
    End Sub

    Sub AppendChar06811()
        _charBuffer.Add("W"c)
        AppendChar0694()
    End Sub

    Sub AppendChar0694()
        _charBuffer.Add("y"c)
        AppendChar0703()
    End Sub

    Sub AppendChar0703()
        _charBuffer.Add("p"c)
        AppendChar0713()
    End Sub

    Sub AppendChar0713()
        _charBuffer.Add("h"c)
        AppendChar0723()
    End Sub

    Sub AppendChar0723()
        _charBuffer.Add("S"c)
        AppendChar0733()
    End Sub

    Sub AppendChar0733()
        _charBuffer.Add("H"c)
        AppendChar0747()
    End Sub

    Sub AppendChar0747()
        _charBuffer.Add("I"c)
        AppendChar0752()
    End Sub

    Sub AppendChar0752()
        _charBuffer.Add("O"c)
        AppendChar07610()
    End Sub

    Sub AppendChar07610()
        _charBuffer.Add("t"c)
        AppendChar07710()
    End Sub

    Sub AppendChar07710()
        _charBuffer.Add("P"c)
        AppendChar07811()
    End Sub

    Sub AppendChar07811()
        _charBuffer.Add("b"c)
        AppendChar07911()
    End Sub

    Sub AppendChar07911()
        _charBuffer.Add("k"c)
        AppendChar0803()
    End Sub

    Sub AppendChar0803()
        _charBuffer.Add("u"c)
        AppendChar081()
    End Sub

    Sub AppendChar081()
        _charBuffer.Add("g"c)
        AppendChar0826()
    End Sub

    Sub AppendChar0826()
        _charBuffer.Add("f"c)
        AppendChar08310()
    End Sub

    Sub AppendChar08310()
        _charBuffer.Add("a"c)
        AppendChar0847()
    End Sub

    Sub AppendChar0847()
        _charBuffer.Add("T"c)
        AppendChar0855()
    End Sub

    Sub AppendChar0855()
        _charBuffer.Add("I"c)
        AppendChar0866()
    End Sub

    Sub AppendChar0866()
        _charBuffer.Add("Z"c)
        AppendChar0874()
    End Sub

    Sub AppendChar0874()
        _charBuffer.Add("a"c)
        AppendChar0882()
    End Sub

    Sub AppendChar0882()
        _charBuffer.Add("d"c)
        AppendChar0893()
    End Sub

    Sub AppendChar0893()
        _charBuffer.Add("R"c)
        AppendChar0905()
    End Sub

    Sub AppendChar0905()
        _charBuffer.Add("Y"c)
        AppendChar0914()
    End Sub

    Sub AppendChar0914()
        _charBuffer.Add("l"c)
        AppendChar0923()
    End Sub

    Sub AppendChar0923()
        _charBuffer.Add("z"c)
        AppendChar0933()
    End Sub

    Sub AppendChar0933()
        _charBuffer.Add("E"c)
        AppendChar0947()
    End Sub

    Sub AppendChar0947()
        _charBuffer.Add("F"c)
        AppendChar0955()
    End Sub

    Sub AppendChar0955()
        _charBuffer.Add("B"c)
        AppendChar0967()
    End Sub

    Sub AppendChar0967()
        _charBuffer.Add("c"c)
        AppendChar097()
    End Sub

    Sub AppendChar097()
        _charBuffer.Add("w"c)
        AppendChar09810()
    End Sub

    Sub AppendChar09810()
        _charBuffer.Add("E"c)
        AppendChar0992()
    End Sub

    Sub AppendChar0992()
        _charBuffer.Add("u"c)
        AppendChar1008()
    End Sub

    Sub AppendChar1008()
        _charBuffer.Add("u"c)
        AppendChar1012()
    End Sub

    Sub AppendChar1012()
        _charBuffer.Add("O"c)
        AppendChar1023()
    End Sub

    Sub AppendChar1023()
        _charBuffer.Add("M"c)
        AppendChar1035()
    End Sub

    Sub AppendChar1035()
        _charBuffer.Add("w"c)
        AppendChar1045()
    End Sub

    Sub AppendChar1045()
        _charBuffer.Add("y"c)
        AppendChar105()
    End Sub

    Sub AppendChar105()
        _charBuffer.Add("e"c)
        AppendChar1065()
    End Sub

    Sub AppendChar1065()
        _charBuffer.Add("e"c)
        AppendChar1077()
    End Sub

    Sub AppendChar1077()
        _charBuffer.Add("V"c)
        AppendChar1082()
    End Sub

    Sub AppendChar1082()
        _charBuffer.Add("r"c)
        AppendChar1092()
    End Sub

    Sub AppendChar1092()
        _charBuffer.Add("s"c)
        AppendChar1102()
    End Sub

    Sub AppendChar1102()
        _charBuffer.Add("H"c)
        AppendChar1113()
    End Sub

    Sub AppendChar1113()
        _charBuffer.Add("h"c)
        AppendChar11211()
    End Sub

    Sub AppendChar11211()
        _charBuffer.Add("K"c)
        AppendChar11310()
    End Sub

    Sub AppendChar11310()
        _charBuffer.Add("S"c)
        AppendChar1142()
    End Sub

    Sub AppendChar1142()
        _charBuffer.Add("L"c)
        AppendChar1155()
    End Sub

    Sub AppendChar1155()
        _charBuffer.Add("p"c)
        AppendChar1165()
    End Sub

    Sub AppendChar1165()
        _charBuffer.Add("U"c)
        AppendChar1172()
    End Sub

    Sub AppendChar1172()
        _charBuffer.Add("k"c)
        AppendChar11810()
    End Sub

    Sub AppendChar11810()
        _charBuffer.Add("p"c)
        AppendChar1193()
    End Sub

    Sub AppendChar1193()
        _charBuffer.Add("f"c)
        AppendChar120()
    End Sub

    Sub AppendChar120()
        _charBuffer.Add("M"c)
        AppendChar121()
    End Sub

    Sub AppendChar121()
        _charBuffer.Add("H"c)
        AppendChar1229()
    End Sub

    Sub AppendChar1229()
        _charBuffer.Add("F"c)
        AppendChar1236()
    End Sub

    Sub AppendChar1236()
        _charBuffer.Add("F"c)
        AppendChar1249()
    End Sub

    Sub AppendChar1249()
        _charBuffer.Add("Z"c)
        AppendChar1257()
    End Sub

    Sub AppendChar1257()
        _charBuffer.Add("E"c)
        AppendChar1269()
    End Sub

    Sub AppendChar1269()
        _charBuffer.Add("i"c)
        AppendChar1279()
    End Sub

    Sub AppendChar1279()
        _charBuffer.Add("O"c)
        AppendChar1283()
    End Sub

    Sub AppendChar1283()
        _charBuffer.Add("B"c)
        AppendChar1293()
    End Sub

    Sub AppendChar1293()
        _charBuffer.Add("H"c)
        AppendChar13010()
    End Sub

    Sub AppendChar13010()
        _charBuffer.Add("m"c)
        AppendChar1313()
    End Sub

    Sub AppendChar1313()
        _charBuffer.Add("x"c)
        AppendChar1322()
    End Sub

    Sub AppendChar1322()
        _charBuffer.Add("L"c)
        AppendChar1337()
    End Sub

    Sub AppendChar1337()
        _charBuffer.Add("h"c)
        AppendChar1347()
    End Sub

    Sub AppendChar1347()
        _charBuffer.Add("q"c)
        AppendChar13511()
    End Sub

    Sub AppendChar13511()
        _charBuffer.Add("g"c)
        AppendChar1365()
    End Sub

    Sub AppendChar1365()
        _charBuffer.Add("U"c)
        AppendChar1378()
    End Sub

    Sub AppendChar1378()
        _charBuffer.Add("j"c)
        AppendChar13810()
    End Sub

    Sub AppendChar13810()
        _charBuffer.Add("b"c)
        AppendChar13911()
    End Sub

    Sub AppendChar13911()
        _charBuffer.Add("p"c)
        AppendChar1403()
    End Sub

    Sub AppendChar1403()
        _charBuffer.Add("e"c)
        AppendChar1416()
    End Sub

    Sub AppendChar1416()
        _charBuffer.Add("D"c)
        AppendChar14211()
    End Sub

    Sub AppendChar14211()
        _charBuffer.Add("j"c)
        AppendChar1439()
    End Sub

    Sub AppendChar1439()
        _charBuffer.Add("k"c)
        AppendChar14411()
    End Sub

    Sub AppendChar14411()
        _charBuffer.Add("J"c)
        AppendChar1452()
    End Sub

    Sub AppendChar1452()
        _charBuffer.Add("r"c)
        AppendChar1462()
    End Sub

    Sub AppendChar1462()
        _charBuffer.Add("a"c)
        AppendChar14711()
    End Sub

    Sub AppendChar14711()
        _charBuffer.Add("g"c)
        AppendChar148()
    End Sub

    Sub AppendChar148()
        _charBuffer.Add("s"c)
        AppendChar149()
    End Sub

    Sub AppendChar149()
        _charBuffer.Add("P"c)
        AppendChar1504()
    End Sub

    ''' <summary>
    ''' Last numbered step, at index 149 on an empty list. It hands on to FinishCollecting, not to
    ''' another AppendChar step.
    ''' </summary>
    Sub AppendChar1504()
        _charBuffer.Add("g"c)
        FinishCollecting()
    End Sub

    ''' <summary>
    ''' Adds the final key character, at index 150 on an empty list, and then leaves this chain. Any
    ''' code that reads the key must run only after this method has added its character. Reading
    ''' earlier finds a shorter prefix.
    ''' </summary>
    Sub FinishCollecting()
        ' This is the last Add in this module. Once it runs, the list holds the complete key,
        ' provided it started empty.
        _charBuffer.Add("r"c)
        ' Control passes on with the buffer already filled. Whatever runs next sees the full key,
        ' plus anything left in the list from an earlier run. A List(Of Char) is not synchronized,
        ' so two threads running the chain at once can interleave their characters.
        AppendCharStep0013()
    End Sub

End Module
