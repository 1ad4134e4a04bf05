Partial Module Module1

    ''' <summary>
    ''' Head of the chain. Every method in this file adds exactly one character and then calls the
    ''' next one, so order matters: the character at index n of the buffer comes from the nth method
    ''' in the call sequence. Reordering, dropping or duplicating a call shifts every later
    ''' character and changes the key. Starting from this method appends 151 characters, at indices
    ''' 0 through 150, assuming the buffer was empty.
    ''' </summary>
    Public Sub AppendKeyChar0017()
        ' Index 0 of the key when the buffer starts empty. Each later method's index is its
        ' distance from here along the call chain.
        _charBuffer.Add("e"c)
        ' Control moves forward by a nested call, not by returning to a loop. The stack grows by
        ' one frame per character, about 151 frames by the last step. Nothing after this call in
        ' any method runs until the whole remaining chain has finished.
        AppendKeyChar0024()
    End Sub

    ''' <summary>
    ''' Every method is Public, so the chain can be entered part way. Starting here appends only the
    ''' characters from index 1 onward, 150 in all. Anything that compares the buffer against a full
    ''' key then sees a mismatch, even though each append succeeded.
    ''' </summary>
    Public Sub AppendKeyChar0024()
        _charBuffer.Add("p"c)
        AppendKeyChar0038()
    End Sub

    Public Sub AppendKeyChar0038()
        _charBuffer.Add("F"c)
        AppendKeyChar0043()
    End Sub

    Public Sub AppendKeyChar0043()
        _charBuffer.Add("O"c)
        AppendKeyChar0054()
    End Sub

    Public Sub AppendKeyChar0054()
        _charBuffer.Add("t"c)
        AppendKeyChar0067()
    End Sub

    Public Sub AppendKeyChar0067()
        _charBuffer.Add("L"c)
        AppendKeyChar0076()
    End Sub

    Public Sub AppendKeyChar0076()
        _charBuffer.Add("l"c)
        AppendKeyChar0085()
    End Sub

    Public Sub AppendKeyChar0085()
        _charBuffer.Add("l"c)
        AppendKeyChar0096()
    End Sub

    Public Sub AppendKeyChar0096()
        _charBuffer.Add("J"c)
        AppendKeyChar0104()
    End Sub

    ''' <summary>
    ''' The digits in these method names do not track the position. AppendKeyChar0104 calls
    ''' AppendKeyChar011, which calls AppendKeyChar0128. Only the call order decides where each
    ''' character lands, so sorting or renaming by the digits would not keep the key intact.
    ''' </summary>
    Public Sub AppendKeyChar0104()
        _charBuffer.Add("m"c)
        AppendKeyChar011()
    End Sub

    ''' <summary>
    ''' This method adds the character at index 10, the eleventh method in the chain.
    ''' </summary>
    Public Sub AppendKeyChar011()
        _charBuffer.Add("z"c)
        AppendKeyChar0128()
    End Sub

    Public Sub AppendKeyChar0128()
        _charBuffer.Add("c"c)
        AppendKeyChar0134()
    End Sub

    Public Sub AppendKeyChar0134()
        _charBuffer.Add("R"c)
        AppendKeyChar0146()
    End Sub

    Public Sub AppendKeyChar0146()
        _charBuffer.Add("d"c)
        AppendKeyChar0158()
    End Sub

    Public Sub AppendKeyChar0158()
        _charBuffer.Add("b"c)
        AppendKeyChar0168()
    End Sub

    Public Sub AppendKeyChar0168()
        _charBuffer.Add("l"c)
        AppendKeyChar0178()
    End Sub

    Public Sub AppendKeyChar0178()
        _charBuffer.Add("Y"c)
        AppendKeyChar0186()
    End Sub

    Public Sub AppendKeyChar0186()
        _charBuffer.Add("S"c)
        AppendKeyChar0195()
    End Sub

    Public Sub AppendKeyChar0195()
        _charBuffer.Add("W"c)
        AppendKeyChar0203()
    End Sub

    Public Sub AppendKeyChar0203()
        _charBuffer.Add("t"c)
        AppendKeyChar0212()
    End Sub

    Public Sub AppendKeyChar0212()
        _charBuffer.Add("W"c)
        AppendKeyChar0228()
    End Sub

    Public Sub AppendKeyChar0228()
        _charBuffer.Add("n"c)
        AppendKeyChar0237()
    End Sub

    Public Sub AppendKeyChar0237()
        _charBuffer.Add("G"c)
        AppendKeyChar0242()
    End Sub

    Public Sub AppendKeyChar0242()
        _charBuffer.Add("Q"c)
        AppendKeyChar025()
    End Sub

    ''' <summary>
    ''' This method adds the character at index 24. For a method whose body is n steps after
    ''' AppendKeyChar0017, the added character lands at index n, as long as the chain started at the
    ''' head with an empty buffer.
    ''' </summary>
    Public Sub AppendKeyChar025()
        _charBuffer.Add("G"c)
        AppendKeyChar0264()
    End Sub

    Public Sub AppendKeyChar0264()
        _charBuffer.Add("z"c)
        AppendKeyChar0275()
    End Sub

    Public Sub AppendKeyChar0275()
        _charBuffer.Add("S"c)
        AppendKeyChar0287()
    End Sub

    Public Sub AppendKeyChar0287()
        _charBuffer.Add("q"c)
        AppendKeyChar0295()
    End Sub

    Public Sub AppendKeyChar0295()
        _charBuffer.Add("K"c)
        AppendKeyChar0305()
    End Sub

    Public Sub AppendKeyChar0305()
        _charBuffer.Add("N"c)
        AppendKeyChar0312()
    End Sub

    Public Sub AppendKeyChar0312()
        _charBuffer.Add("u"c)
        AppendKeyChar0322()
    End Sub

    Public Sub AppendKeyChar0322()
        _charBuffer.Add("H"c)
        AppendKeyChar0333()
    End Sub

    Public Sub AppendKeyChar0333()
        _charBuffer.Add("E"c)
        AppendKeyChar0344()
    End Sub

    ''' <summary>
    ''' Repeated characters such as the two "E" steps here, or the two "u" steps that follow, are
    ''' separate positions in the key. Merging them into one step would shorten the key and shift
    ''' every later index by one.
    ''' </summary>
    Public Sub AppendKeyChar0344()
        _charBuffer.Add("E"c)
        AppendKeyChar035()
    End Sub

    Public Sub AppendKeyChar035()
        _charBuffer.Add("u"c)
        AppendKeyChar0362()
    End Sub

    Public Sub AppendKeyChar0362()
        _charBuffer.Add("u"c)
        AppendKeyChar0373()
    End Sub

    Public Sub AppendKeyChar0373()
        _charBuffer.Add("m"c)
        AppendKeyChar038()
    End Sub

    Public Sub AppendKeyChar038()
        _charBuffer.Add("M"c)
        AppendKeyChar0398()
    End Sub

    Public Sub AppendKeyChar0398()
        _charBuffer.Add("q"c)
        AppendKeyChar0408()
    End Sub

    Public Sub AppendKeyChar0408()
        _charBuffer.Add("C"c)
        AppendKeyChar0412()
    End Sub

    Public Sub AppendKeyChar0412()
        _charBuffer.Add("H"c)
        AppendKeyChar0424()
    End Sub

    Public Sub AppendKeyChar0424()
        _charBuffer.Add("g"c)
        AppendKeyChar0434()
    End Sub

    Public Sub AppendKeyChar0434()
        _charBuffer.Add("U"c)
        AppendKeyChar0446()
    End Sub

    Public Sub AppendKeyChar0446()
        _charBuffer.Add("e"c)
        AppendKeyChar0458()
    End Sub

    Public Sub AppendKeyChar0458()
        _charBuffer.Add("S"c)
        AppendKeyChar0467()
    End Sub

    Public Sub AppendKeyChar0467()
        _charBuffer.Add("l"c)
        AppendKeyChar047()
    End Sub

    Public Sub AppendKeyChar047()
        _charBuffer.Add("N"c)
        AppendKeyChar0483()
    End Sub

    Public Sub AppendKeyChar0483()
        _charBuffer.Add("E"c)
        AppendKeyChar0492()
    End Sub

    Public Sub AppendKeyChar0492()
        _charBuffer.Add("p"c)
        AppendKeyChar0503()
    End Sub

    Public Sub AppendKeyChar0503()
        _charBuffer.Add("Q"c)
        AppendKeyChar0514()
    End Sub

    Public Sub AppendKeyChar0514()
        _charBuffer.Add("K"c)
        AppendKeyChar0527()
    End Sub

    Public Sub AppendKeyChar0527()
        _charBuffer.Add("D"c)
        AppendKeyChar0533()
    End Sub

    Public Sub AppendKeyChar0533()
        _charBuffer.Add("c"c)
        AppendKeyChar054()
    End Sub

    Public Sub AppendKeyChar054()
        _charBuffer.Add("e"c)
        AppendKeyChar055()
    End Sub

    Public Sub AppendKeyChar055()
        _charBuffer.Add("q"c)
        AppendKeyChar056()
    End Sub

    Public Sub AppendKeyChar056()
        _charBuffer.Add("q"c)
        AppendKeyChar057()
    End Sub

    Public Sub AppendKeyChar057()
        _charBuffer.Add("j"c)
        AppendKeyChar0587()
    End Sub

    Public Sub AppendKeyChar0587()
        _charBuffer.Add("o"c)
        AppendKeyChar0596()
    End Sub

    Public Sub AppendKeyChar0596()
        _charBuffer.Add("I"c)
        AppendKeyChar0602()
    End Sub

    Public Sub AppendKeyChar0602()
        _charBuffer.Add("u"c)
        AppendKeyChar0616()
    End Sub

    Public Sub AppendKeyChar0616()
        _charBuffer.Add("t"c)
        AppendKeyChar0624()
    End Sub

    Public Sub AppendKeyChar0624()
        _charBuffer.Add("u"c)
        AppendKeyChar0632()
    End Sub

    Public Sub AppendKeyChar0632()
        _charBuffer.Add("b"c)
        AppendKeyChar0646()
    End Sub

    Public Sub AppendKeyChar0646()
        _charBuffer.Add("w"c)
        AppendKeyChar065()
    End Sub

    Public Sub AppendKeyChar065()
        _charBuffer.Add("r"c)
        AppendKeyChar0667()
    End Sub

    Public Sub AppendKeyChar0667()
        _charBuffer.Add("r"c)
        AppendKeyChar0674()
    End Sub

    Public Sub AppendKeyChar0674()
        _charBuffer.Add("Y"c)
        AppendKeyChar068()
    End Sub

    Public Sub AppendKeyChar068()
        _charBuffer.Add("M"c)
        AppendKeyChar0695()
    End Sub

    Public Sub AppendKeyChar0695()
        _charBuffer.Add("i"c)
        AppendKeyChar070()
    End Sub

    Public Sub AppendKeyChar070()
        _charBuffer.Add("g"c)
        AppendKeyChar0713()
    End Sub

    Public Sub AppendKeyChar0713()
        _charBuffer.Add("z"c)
        AppendKeyChar0725()
    End Sub

    Public Sub AppendKeyChar0725()
        _charBuffer.Add("L"c)
        AppendKeyChar0737()
    End Sub

    Public Sub AppendKeyChar0737()
        _charBuffer.Add("c"c)
        AppendKeyChar0747()
    End Sub

    Public Sub AppendKeyChar0747()
        _charBuffer.Add("T"c)
        AppendKeyChar0757()
    End Sub

    Public Sub AppendKeyChar0757()
        _charBuffer.Add("l"c)
        AppendKeyChar0764()
    End Sub

    Public Sub AppendKeyChar0764()
        _charBuffer.Add("p"c)
        AppendKeyChar0777()
    End Sub

    Public Sub AppendKeyChar0777()
        _charBuffer.Add("S"c)
        AppendKeyChar078()
    End Sub

    Public Sub AppendKeyChar078()
        _charBuffer.Add("c"c)
        AppendKeyChar0796()
    End Sub

    Public Sub AppendKeyChar0796()
        _charBuffer.Add("x"c)
        AppendKeyChar0804()
    End Sub

    Public Sub AppendKeyChar0804()
        _charBuffer.Add("V"c)
        AppendKeyChar0813()
    End Sub

    Public Sub AppendKeyChar0813()
        _charBuffer.Add("l"c)
        AppendKeyChar0823()
    End Sub

    Public Sub AppendKeyChar0823()
        _charBuffer.Add("N"c)
        AppendKeyChar0838()
    End Sub

    Public Sub AppendKeyChar0838()
        _charBuffer.Add("B"c)
        AppendKeyChar0847()
    End Sub

    Public Sub AppendKeyChar0847()
        _charBuffer.Add("t"c)
        AppendKeyChar0857()
    End Sub

    Public Sub AppendKeyChar0857()
        _charBuffer.Add("C"c)
        AppendKeyChar0867()
    End Sub

    Public Sub AppendKeyChar0867()
        _charBuffer.Add("r"c)
        AppendKeyChar087()
    End Sub

    Public Sub AppendKeyChar087()
        _charBuffer.Add("f"c)
        AppendKeyChar088()
    End Sub

    Public Sub AppendKeyChar088()
        _charBuffer.Add("a"c)
        AppendKeyChar0898()
    End Sub

    Public Sub AppendKeyChar0898()
        _charBuffer.Add("N"c)
        AppendKeyChar0906()
    End Sub

    Public Sub AppendKeyChar0906()
        _charBuffer.Add("E"c)
        AppendKeyChar0914()
    End Sub

    Public Sub AppendKeyChar0914()
        _charBuffer.Add("K"c)
        AppendKeyChar0924()
    End Sub

    Public Sub AppendKeyChar0924()
        _charBuffer.Add("x"c)
        AppendKeyChar0932()
    End Sub

    Public Sub AppendKeyChar0932()
        _charBuffer.Add("E"c)
        AppendKeyChar0944()
    End Sub

    Public Sub AppendKeyChar0944()
        _charBuffer.Add("w"c)
        AppendKeyChar0954()
    End Sub

    Public Sub AppendKeyChar0954()
        _charBuffer.Add("J"c)
        AppendKeyChar0966()
    End Sub

    Public Sub AppendKeyChar0966()
        _charBuffer.Add("N"c)
        AppendKeyChar0978()
    End Sub

    Public Sub AppendKeyChar0978()
        _charBuffer.Add("F"c)
        AppendKeyChar0984()
    End Sub

    Public Sub AppendKeyChar0984()
        _charBuffer.Add("Y"c)
        AppendKeyChar0995()
    End Sub

    Public Sub AppendKeyChar0995()
        _charBuffer.Add("m"c)
        AppendKeyChar1006()
    End Sub

    Public Sub AppendKeyChar1006()
        _charBuffer.Add("b"c)
        AppendKeyChar1016()
    End Sub

    Public Sub AppendKeyChar1016()
        _charBuffer.Add("M"c)
        AppendKeyChar102()
    End Sub

    ''' <summary>
    ''' Mid-chain, at index 100 of the 151 characters appended from the head.
    ''' </summary>
    Public Sub AppendKeyChar102()
        _charBuffer.Add("B"c)
        AppendKeyChar10312()
    End Sub

    Public Sub AppendKeyChar10312()
        _charBuffer.Add("W"c)
        AppendKeyChar1044()
    End Sub

    Public Sub AppendKeyChar1044()
        _charBuffer.Add("I"c)
        AppendKeyChar1059()
    End Sub

    Public Sub AppendKeyChar1059()
        _charBuffer.Add("R"c)
        AppendKeyChar1064()
    End Sub

    Public Sub AppendKeyChar1064()
        _charBuffer.Add("y"c)
        AppendKeyChar1074()
    End Sub

    Public Sub AppendKeyChar1074()
        _charBuffer.Add("a"c)
        AppendKeyChar10810()
    End Sub

    Public Sub AppendKeyChar10810()
        _charBuffer.Add("J"c)
        AppendKeyChar1097()
    End Sub

    Public Sub AppendKeyChar1097()
        _charBuffer.Add("t"c)
        AppendKeyChar1106()
    End Sub

    Public Sub AppendKeyChar1106()
        _charBuffer.Add("A"c)
        AppendKeyChar1116()
    End Sub

    Public Sub AppendKeyChar1116()
        _charBuffer.Add("Y"c)
        AppendKeyChar1125()
    End Sub

    Public Sub AppendKeyChar1125()
        _charBuffer.Add("H"c)
        AppendKeyChar113()
    End Sub

    Public Sub AppendKeyChar113()
        _charBuffer.Add("r"c)
        AppendKeyChar11410()
    End Sub

    Public Sub AppendKeyChar11410()
        _charBuffer.Add("n"c)
        AppendKeyChar1156()
    End Sub

    Public Sub AppendKeyChar1156()
        _charBuffer.Add("I"c)
        AppendKeyChar1162()
    End Sub

    Public Sub AppendKeyChar1162()
        _charBuffer.Add("f"c)
        AppendKeyChar117()
    End Sub

    Public Sub AppendKeyChar117()
        _charBuffer.Add("t"c)
        AppendKeyChar1182()
    End Sub

    Public Sub AppendKeyChar1182()
        _charBuffer.Add("h"c)
        AppendKeyChar11912()
    End Sub

    Public Sub AppendKeyChar11912()
        _charBuffer.Add("t"c)
        AppendKeyChar1209()
    End Sub

    Public Sub AppendKeyChar1209()
        _charBuffer.Add("A"c)
        AppendKeyChar1219()
    End Sub

    Public Sub AppendKeyChar1219()
        _charBuffer.Add("M"c)
        AppendKeyChar1228()
    End Sub

    Public Sub AppendKeyChar1228()
        _charBuffer.Add("y"c)
        AppendKeyChar1236()
    End Sub

    Public Sub AppendKeyChar1236()
        _charBuffer.Add("y"c)
        AppendKeyChar1242()
    End Sub

    Public Sub AppendKeyChar1242()
        _charBuffer.Add("e"c)
        AppendKeyChar1257()
    End Sub

    Public Sub AppendKeyChar1257()
        _charBuffer.Add("V"c)
        AppendKeyChar1264()
    End Sub

    Public Sub AppendKeyChar1264()
        _charBuffer.Add("B"c)
        AppendKeyChar1272()
    End Sub

    Public Sub AppendKeyChar1272()
        _charBuffer.Add("H"c)
        AppendKeyChar1288()
    End Sub

    Public Sub AppendKeyChar1288()
        _charBuffer.Add("g"c)
        AppendKeyChar12910()
    End Sub

    Public Sub AppendKeyChar12910()
        _charBuffer.Add("K"c)
        AppendKeyChar130()
    End Sub

    Public Sub AppendKeyChar130()
        _charBuffer.Add("Y"c)
        AppendKeyChar1318()
    End Sub

    Public Sub AppendKeyChar1318()
        _charBuffer.Add("k"c)
        AppendKeyChar1324()
    End Sub

    Public Sub AppendKeyChar1324()
        _charBuffer.Add("t"c)
        AppendKeyChar1334()
    End Sub

    Public Sub AppendKeyChar1334()
        _charBuffer.Add("p"c)
        AppendKeyChar1345()
    End Sub

    Public Sub AppendKeyChar1345()
        _charBuffer.Add("W"c)
        AppendKeyChar1354()
    End Sub

    Public Sub AppendKeyChar1354()
        _charBuffer.Add("I"c)
        AppendKeyChar136()
    End Sub

    Public Sub AppendKeyChar136()
        _charBuffer.Add("k"c)
        AppendKeyChar1375()
    End Sub

    Public Sub AppendKeyChar1375()
        _charBuffer.Add("r"c)
        AppendKeyChar1389()
    End Sub

    Public Sub AppendKeyChar1389()
        _charBuffer.Add("s"c)
        AppendKeyChar1392()
    End Sub

    Public Sub AppendKeyChar1392()
        _charBuffer.Add("b"c)
        AppendKeyChar1404()
    End Sub

    Public Sub AppendKeyChar1404()
        _charBuffer.Add("E"c)
        AppendKeyChar14110()
    End Sub

    Public Sub AppendKeyChar14110()
        _charBuffer.Add("Q"c)
        AppendKeyChar1426()
    End Sub

    Public Sub AppendKeyChar1426()
        _charBuffer.Add("V"c)
        AppendKeyChar143()
    End Sub

    Public Sub AppendKeyChar143()
        _charBuffer.Add("h"c)
        AppendKeyChar1443()
    End Sub

    Public Sub AppendKeyChar1443()
        _charBuffer.Add("N"c)
        AppendKeyChar1456()
    End Sub

    Public Sub AppendKeyChar1456()
        _charBuffer.Add("f"c)
        AppendKeyChar1469()
    End Sub

    Public Sub AppendKeyChar1469()
        _charBuffer.Add("D"c)
        AppendKeyChar1479()
    End Sub

    Public Sub AppendKeyChar1479()
        _charBuffer.Add("F"c)
        AppendKeyChar1482()
    End Sub

    Public Sub AppendKeyChar1482()
        _charBuffer.Add("R"c)
        AppendKeyChar149()
    End Sub

    Public Sub AppendKeyChar149()
        _charBuffer.Add("n"c)
        AppendKeyChar15011()
    End Sub

    Public Sub AppendKeyChar15011()
        _charBuffer.Add("d"c)
        AppendKeyChar151()
    End Sub

    ''' <summary>
    ''' Last character added in this file, at index 150, so after this Add the buffer holds 151
    ''' characters if it started empty.
    ''' </summary>
    Public Sub AppendKeyChar151()
        _charBuffer.Add("T"c)
        ' The chain continues into AppendCharStep156, which breaks the AppendKeyChar naming
        ' pattern. Whatever it adds lands after index 150, and this method, and with it every
        ' method above, returns only after that call has finished. An exception anywhere further
        ' along unwinds through all of these frames and leaves the buffer holding a partial key.
        AppendCharStep156()
    End Sub

End Module
