Partial Module Module1

    ''' <summary>
    ''' Head of the chain. Starting here on an empty buffer appends 150 characters, one per step,
    ''' then passes control to AppendKeyChar001. Every step is Public, so a caller that enters
    ''' partway appends only the rest of the key. For example, calling AppendCharStep15013 alone
    ''' adds one character.
    ''' </summary>
    Public Sub AppendCharStep154()
        ' The buffer position comes from where a step sits in the call sequence, not from the
        ' digits in its name. The names are not in numeric order; for example, AppendCharStep7
        ' comes after AppendCharStep611. Renaming a step is harmless only if the call that reaches
        ' it is renamed too.
        _charBuffer.Add("z"c)
        ' Each step calls the next before returning, so the calls nest rather than loop. The whole
        ' key costs about 150 stack frames, plus whatever AppendKeyChar001 uses, and nothing
        ' returns until the end of the chain returns.
        AppendCharStep211()
    End Sub

    Public Sub AppendCharStep211()
        _charBuffer.Add("j"c)
        AppendCharStep320()
    End Sub

    Public Sub AppendCharStep320()
        _charBuffer.Add("M"c)
        AppendCharStep410()
    End Sub

    Public Sub AppendCharStep410()
        _charBuffer.Add("E"c)
        AppendCharStep510()
    End Sub

    Public Sub AppendCharStep510()
        _charBuffer.Add("n"c)
        AppendCharStep611()
    End Sub

    Public Sub AppendCharStep611()
        _charBuffer.Add("J"c)
        AppendCharStep7()
    End Sub

    ''' <summary>
    ''' The seventh step in the chain, so from an empty buffer this character lands at index 6.
    ''' </summary>
    Public Sub AppendCharStep7()
        ' Characters are Char literals and case matters. Changing "s"c to "S"c changes the key
        ' that any later comparison sees.
        _charBuffer.Add("s"c)
        AppendCharStep820()
    End Sub

    Public Sub AppendCharStep820()
        _charBuffer.Add("I"c)
        AppendCharStep920()
    End Sub

    Public Sub AppendCharStep920()
        _charBuffer.Add("t"c)
        AppendCharStep1021()
    End Sub

    Public Sub AppendCharStep1021()
        _charBuffer.Add("V"c)
        AppendCharStep1140()
    End Sub

    Public Sub AppendCharStep1140()
        _charBuffer.Add("s"c)
        AppendCharStep1241()
    End Sub

    Public Sub AppendCharStep1241()
        _charBuffer.Add("p"c)
        AppendCharStep1321()
    End Sub

    Public Sub AppendCharStep1321()
        _charBuffer.Add("I"c)
        AppendCharStep1431()
    End Sub

    Public Sub AppendCharStep1431()
        _charBuffer.Add("e"c)
        AppendCharStep155()
    End Sub

    Public Sub AppendCharStep155()
        _charBuffer.Add("h"c)
        AppendCharStep165()
    End Sub

    Public Sub AppendCharStep165()
        _charBuffer.Add("Z"c)
        AppendCharStep177()
    End Sub

    Public Sub AppendCharStep177()
        _charBuffer.Add("t"c)
        AppendCharStep184()
    End Sub

    Public Sub AppendCharStep184()
        _charBuffer.Add("k"c)
        AppendCharStep199()
    End Sub

    Public Sub AppendCharStep199()
        _charBuffer.Add("q"c)
        AppendCharStep20()
    End Sub

    Public Sub AppendCharStep20()
        _charBuffer.Add("t"c)
        AppendCharStep217()
    End Sub

    Public Sub AppendCharStep217()
        _charBuffer.Add("C"c)
        AppendCharStep229()
    End Sub

    Public Sub AppendCharStep229()
        _charBuffer.Add("G"c)
        AppendCharStep234()
    End Sub

    Public Sub AppendCharStep234()
        _charBuffer.Add("z"c)
        AppendCharStep247()
    End Sub

    Public Sub AppendCharStep247()
        _charBuffer.Add("e"c)
        AppendCharStep259()
    End Sub

    Public Sub AppendCharStep259()
        _charBuffer.Add("y"c)
        AppendCharStep26()
    End Sub

    ''' <summary>
    ''' This step and the next both add the same letter. Each is a separate position, so removing
    ''' either one shortens the key by one and shifts every later character left.
    ''' </summary>
    Public Sub AppendCharStep26()
        _charBuffer.Add("U"c)
        ' A step may only call its successor. Pointing it at any other step skips characters or
        ' repeats them. A cycle would recurse until the stack overflows.
        AppendCharStep276()
    End Sub

    Public Sub AppendCharStep276()
        _charBuffer.Add("U"c)
        AppendCharStep282()
    End Sub

    Public Sub AppendCharStep282()
        _charBuffer.Add("j"c)
        AppendCharStep293()
    End Sub

    Public Sub AppendCharStep293()
        _charBuffer.Add("O"c)
        AppendCharStep306()
    End Sub

    Public Sub AppendCharStep306()
        _charBuffer.Add("F"c)
        AppendCharStep314()
    End Sub

    Public Sub AppendCharStep314()
        _charBuffer.Add("q"c)
        AppendCharStep328()
    End Sub

    Public Sub AppendCharStep328()
        _charBuffer.Add("Q"c)
        AppendCharStep33()
    End Sub

    Public Sub AppendCharStep33()
        _charBuffer.Add("o"c)
        AppendCharStep345()
    End Sub

    Public Sub AppendCharStep345()
        _charBuffer.Add("b"c)
        AppendCharStep353()
    End Sub

    Public Sub AppendCharStep353()
        _charBuffer.Add("p"c)
        AppendCharStep36()
    End Sub

    Public Sub AppendCharStep36()
        _charBuffer.Add("o"c)
        AppendCharStep377()
    End Sub

    Public Sub AppendCharStep377()
        _charBuffer.Add("I"c)
        AppendCharStep383()
    End Sub

    Public Sub AppendCharStep383()
        _charBuffer.Add("X"c)
        AppendCharStep392()
    End Sub

    Public Sub AppendCharStep392()
        _charBuffer.Add("e"c)
        AppendCharStep40()
    End Sub

    Public Sub AppendCharStep40()
        _charBuffer.Add("w"c)
        AppendCharStep415()
    End Sub

    Public Sub AppendCharStep415()
        _charBuffer.Add("c"c)
        AppendCharStep428()
    End Sub

    Public Sub AppendCharStep428()
        _charBuffer.Add("k"c)
        AppendCharStep435()
    End Sub

    Public Sub AppendCharStep435()
        _charBuffer.Add("w"c)
        AppendCharStep446()
    End Sub

    Public Sub AppendCharStep446()
        _charBuffer.Add("q"c)
        AppendCharStep454()
    End Sub

    Public Sub AppendCharStep454()
        _charBuffer.Add("x"c)
        AppendCharStep466()
    End Sub

    Public Sub AppendCharStep466()
        _charBuffer.Add("V"c)
        AppendCharStep473()
    End Sub

    Public Sub AppendCharStep473()
        _charBuffer.Add("x"c)
        AppendCharStep482()
    End Sub

    Public Sub AppendCharStep482()
        _charBuffer.Add("P"c)
        AppendCharStep499()
    End Sub

    Public Sub AppendCharStep499()
        _charBuffer.Add("H"c)
        AppendCharStep507()
    End Sub

    Public Sub AppendCharStep507()
        _charBuffer.Add("A"c)
        AppendCharStep519()
    End Sub

    Public Sub AppendCharStep519()
        _charBuffer.Add("w"c)
        AppendCharStep522()
    End Sub

    Public Sub AppendCharStep522()
        _charBuffer.Add("m"c)
        AppendCharStep532()
    End Sub

    Public Sub AppendCharStep532()
        _charBuffer.Add("h"c)
        AppendCharStep546()
    End Sub

    Public Sub AppendCharStep546()
        _charBuffer.Add("L"c)
        AppendCharStep556()
    End Sub

    Public Sub AppendCharStep556()
        _charBuffer.Add("i"c)
        AppendCharStep567()
    End Sub

    Public Sub AppendCharStep567()
        _charBuffer.Add("s"c)
        AppendCharStep574()
    End Sub

    Public Sub AppendCharStep574()
        _charBuffer.Add("k"c)
        AppendCharStep587()
    End Sub

    Public Sub AppendCharStep587()
        _charBuffer.Add("i"c)
        AppendCharStep596()
    End Sub

    Public Sub AppendCharStep596()
        _charBuffer.Add("F"c)
        AppendCharStep604()
    End Sub

    Public Sub AppendCharStep604()
        _charBuffer.Add("T"c)
        AppendCharStep614()
    End Sub

    Public Sub AppendCharStep614()
        _charBuffer.Add("o"c)
        AppendCharStep625()
    End Sub

    Public Sub AppendCharStep625()
        _charBuffer.Add("I"c)
        AppendCharStep636()
    End Sub

    Public Sub AppendCharStep636()
        _charBuffer.Add("u"c)
        AppendCharStep645()
    End Sub

    Public Sub AppendCharStep645()
        _charBuffer.Add("n"c)
        AppendCharStep657()
    End Sub

    Public Sub AppendCharStep657()
        _charBuffer.Add("f"c)
        AppendCharStep665()
    End Sub

    Public Sub AppendCharStep665()
        _charBuffer.Add("c"c)
        AppendCharStep675()
    End Sub

    Public Sub AppendCharStep675()
        _charBuffer.Add("A"c)
        AppendCharStep68()
    End Sub

    Public Sub AppendCharStep68()
        _charBuffer.Add("h"c)
        AppendCharStep696()
    End Sub

    Public Sub AppendCharStep696()
        _charBuffer.Add("o"c)
        AppendCharStep706()
    End Sub

    Public Sub AppendCharStep706()
        _charBuffer.Add("s"c)
        AppendCharStep7111()
    End Sub

    Public Sub AppendCharStep7111()
        _charBuffer.Add("Q"c)
        AppendCharStep729()
    End Sub

    Public Sub AppendCharStep729()
        _charBuffer.Add("V"c)
        AppendCharStep738()
    End Sub

    Public Sub AppendCharStep738()
        _charBuffer.Add("F"c)
        AppendCharStep745()
    End Sub

    Public Sub AppendCharStep745()
        _charBuffer.Add("u"c)
        AppendCharStep753()
    End Sub

    Public Sub AppendCharStep753()
        _charBuffer.Add("R"c)
        AppendCharStep768()
    End Sub

    Public Sub AppendCharStep768()
        _charBuffer.Add("S"c)
        AppendCharStep775()
    End Sub

    Public Sub AppendCharStep775()
        _charBuffer.Add("J"c)
        AppendCharStep787()
    End Sub

    Public Sub AppendCharStep787()
        _charBuffer.Add("J"c)
        AppendCharStep79()
    End Sub

    Public Sub AppendCharStep79()
        _charBuffer.Add("g"c)
        AppendCharStep805()
    End Sub

    Public Sub AppendCharStep805()
        _charBuffer.Add("d"c)
        AppendCharStep815()
    End Sub

    Public Sub AppendCharStep815()
        _charBuffer.Add("W"c)
        AppendCharStep825()
    End Sub

    Public Sub AppendCharStep825()
        _charBuffer.Add("F"c)
        AppendCharStep832()
    End Sub

    Public Sub AppendCharStep832()
        _charBuffer.Add("c"c)
        AppendCharStep845()
    End Sub

    Public Sub AppendCharStep845()
        _charBuffer.Add("N"c)
        AppendCharStep854()
    End Sub

    Public Sub AppendCharStep854()
        _charBuffer.Add("I"c)
        AppendCharStep862()
    End Sub

    Public Sub AppendCharStep862()
        _charBuffer.Add("D"c)
        AppendCharStep87()
    End Sub

    Public Sub AppendCharStep87()
        _charBuffer.Add("j"c)
        AppendCharStep889()
    End Sub

    Public Sub AppendCharStep889()
        _charBuffer.Add("c"c)
        AppendCharStep897()
    End Sub

    Public Sub AppendCharStep897()
        _charBuffer.Add("t"c)
        AppendCharStep90()
    End Sub

    Public Sub AppendCharStep90()
        _charBuffer.Add("x"c)
        AppendCharStep9110()
    End Sub

    Public Sub AppendCharStep9110()
        _charBuffer.Add("E"c)
        AppendCharStep923()
    End Sub

    Public Sub AppendCharStep923()
        _charBuffer.Add("Z"c)
        AppendCharStep939()
    End Sub

    Public Sub AppendCharStep939()
        _charBuffer.Add("S"c)
        AppendCharStep948()
    End Sub

    Public Sub AppendCharStep948()
        _charBuffer.Add("L"c)
        AppendCharStep95()
    End Sub

    Public Sub AppendCharStep95()
        _charBuffer.Add("H"c)
        AppendCharStep969()
    End Sub

    Public Sub AppendCharStep969()
        _charBuffer.Add("T"c)
        AppendCharStep978()
    End Sub

    Public Sub AppendCharStep978()
        _charBuffer.Add("p"c)
        AppendCharStep98()
    End Sub

    Public Sub AppendCharStep98()
        _charBuffer.Add("J"c)
        AppendCharStep999()
    End Sub

    Public Sub AppendCharStep999()
        _charBuffer.Add("K"c)
        AppendCharStep1006()
    End Sub

    ''' <summary>
    ''' Another pair of steps that add the same letter back to back. Both must stay for the length
    ''' to remain 150.
    ''' </summary>
    Public Sub AppendCharStep1006()
        _charBuffer.Add("U"c)
        AppendCharStep1018()
    End Sub

    Public Sub AppendCharStep1018()
        _charBuffer.Add("U"c)
        ' Steps are linked only by these calls, so inserting a step means changing its
        ' predecessor's call to the new step and having the new step call the old successor.
        AppendCharStep10214()
    End Sub

    Public Sub AppendCharStep10214()
        _charBuffer.Add("Q"c)
        AppendCharStep1039()
    End Sub

    Public Sub AppendCharStep1039()
        _charBuffer.Add("a"c)
        AppendCharStep10414()
    End Sub

    Public Sub AppendCharStep10414()
        _charBuffer.Add("O"c)
        AppendCharStep1054()
    End Sub

    Public Sub AppendCharStep1054()
        _charBuffer.Add("j"c)
        AppendCharStep1064()
    End Sub

    Public Sub AppendCharStep1064()
        _charBuffer.Add("b"c)
        AppendCharStep10710()
    End Sub

    Public Sub AppendCharStep10710()
        _charBuffer.Add("g"c)
        AppendCharStep1082()
    End Sub

    Public Sub AppendCharStep1082()
        _charBuffer.Add("n"c)
        AppendCharStep10924()
    End Sub

    Public Sub AppendCharStep10924()
        _charBuffer.Add("u"c)
        AppendCharStep11020()
    End Sub

    Public Sub AppendCharStep11020()
        _charBuffer.Add("P"c)
        AppendCharStep11117()
    End Sub

    Public Sub AppendCharStep11117()
        _charBuffer.Add("i"c)
        AppendCharStep11216()
    End Sub

    Public Sub AppendCharStep11216()
        _charBuffer.Add("b"c)
        AppendCharStep11316()
    End Sub

    Public Sub AppendCharStep11316()
        _charBuffer.Add("B"c)
        AppendCharStep1149()
    End Sub

    Public Sub AppendCharStep1149()
        _charBuffer.Add("c"c)
        AppendCharStep11524()
    End Sub

    Public Sub AppendCharStep11524()
        _charBuffer.Add("w"c)
        AppendCharStep11614()
    End Sub

    Public Sub AppendCharStep11614()
        _charBuffer.Add("j"c)
        AppendCharStep11712()
    End Sub

    Public Sub AppendCharStep11712()
        _charBuffer.Add("g"c)
        AppendCharStep1189()
    End Sub

    Public Sub AppendCharStep1189()
        _charBuffer.Add("g"c)
        AppendCharStep11916()
    End Sub

    Public Sub AppendCharStep11916()
        _charBuffer.Add("e"c)
        AppendCharStep12014()
    End Sub

    Public Sub AppendCharStep12014()
        _charBuffer.Add("c"c)
        AppendCharStep12119()
    End Sub

    Public Sub AppendCharStep12119()
        _charBuffer.Add("t"c)
        AppendCharStep1227()
    End Sub

    Public Sub AppendCharStep1227()
        _charBuffer.Add("Y"c)
        AppendCharStep12320()
    End Sub

    Public Sub AppendCharStep12320()
        _charBuffer.Add("n"c)
        AppendCharStep12413()
    End Sub

    Public Sub AppendCharStep12413()
        _charBuffer.Add("r"c)
        AppendCharStep12510()
    End Sub

    Public Sub AppendCharStep12510()
        _charBuffer.Add("n"c)
        AppendCharStep1269()
    End Sub

    Public Sub AppendCharStep1269()
        _charBuffer.Add("q"c)
        AppendCharStep12710()
    End Sub

    Public Sub AppendCharStep12710()
        _charBuffer.Add("D"c)
        AppendCharStep12811()
    End Sub

    Public Sub AppendCharStep12811()
        _charBuffer.Add("u"c)
        AppendCharStep12912()
    End Sub

    Public Sub AppendCharStep12912()
        _charBuffer.Add("m"c)
        AppendCharStep1306()
    End Sub

    Public Sub AppendCharStep1306()
        _charBuffer.Add("x"c)
        AppendCharStep1314()
    End Sub

    Public Sub AppendCharStep1314()
        _charBuffer.Add("c"c)
        AppendCharStep13223()
    End Sub

    Public Sub AppendCharStep13223()
        _charBuffer.Add("A"c)
        AppendCharStep13312()
    End Sub

    Public Sub AppendCharStep13312()
        _charBuffer.Add("y"c)
        AppendCharStep13420()
    End Sub

    Public Sub AppendCharStep13420()
        _charBuffer.Add("L"c)
        AppendCharStep1358()
    End Sub

    Public Sub AppendCharStep1358()
        _charBuffer.Add("J"c)
        AppendCharStep13613()
    End Sub

    Public Sub AppendCharStep13613()
        _charBuffer.Add("F"c)
        AppendCharStep13715()
    End Sub

    Public Sub AppendCharStep13715()
        _charBuffer.Add("f"c)
        AppendCharStep13810()
    End Sub

    Public Sub AppendCharStep13810()
        _charBuffer.Add("N"c)
        AppendCharStep13920()
    End Sub

    Public Sub AppendCharStep13920()
        _charBuffer.Add("d"c)
        AppendCharStep14014()
    End Sub

    Public Sub AppendCharStep14014()
        _charBuffer.Add("h"c)
        AppendCharStep14126()
    End Sub

    Public Sub AppendCharStep14126()
        _charBuffer.Add("X"c)
        AppendCharStep14211()
    End Sub

    Public Sub AppendCharStep14211()
        _charBuffer.Add("v"c)
        AppendCharStep14321()
    End Sub

    Public Sub AppendCharStep14321()
        _charBuffer.Add("i"c)
        AppendCharStep1449()
    End Sub

    Public Sub AppendCharStep1449()
        _charBuffer.Add("d"c)
        AppendCharStep14523()
    End Sub

    Public Sub AppendCharStep14523()
        _charBuffer.Add("O"c)
        AppendCharStep14618()
    End Sub

    Public Sub AppendCharStep14618()
        _charBuffer.Add("d"c)
        AppendCharStep14719()
    End Sub

    Public Sub AppendCharStep14719()
        _charBuffer.Add("X"c)
        AppendCharStep1489()
    End Sub

    Public Sub AppendCharStep1489()
        _charBuffer.Add("p"c)
        AppendCharStep1492()
    End Sub

    Public Sub AppendCharStep1492()
        _charBuffer.Add("O"c)
        AppendCharStep15013()
    End Sub

    ''' <summary>
    ''' Last character of this part. With an empty buffer at the head, this is the 150th character,
    ''' at index 149.
    ''' </summary>
    Public Sub AppendCharStep15013()
        _charBuffer.Add("Y"c)
        ' Control leaves this run of steps here while the buffer is still being filled. Any check
        ' of the buffer's length or contents is only valid after this call returns.
        AppendKeyChar001()
    End Sub

End Module
