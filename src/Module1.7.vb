Partial Module Module1

    ''' <summary>
    ''' This is the head of the chain. Each routine adds one character and then calls the next, so
    ''' the buffer order is exactly the call order. The number in a routine's name says nothing
    ''' about its position: this step runs first and AppendCharStep29 runs second. From here 150
    ''' routines run, adding 150 characters before control moves on.
    ''' </summary>
    Public Sub AppendCharStep156()
        _charBuffer.Add("X")
        ' The calls nest instead of returning one by one. By the last step about 150 frames are on
        ' the stack, and none of them unwinds until AppendKeyChar0013 returns. An exception
        ' further down leaves every character added so far in the buffer.
        AppendCharStep29()
    End Sub

    ''' <summary>
    ''' Every step is Public, and each one continues the chain to its end. Starting at any step
    ''' other than AppendCharStep156 appends only the tail from that step on, so the buffer never
    ''' gets the full sequence.
    ''' </summary>
    Public Sub AppendCharStep29()
        _charBuffer.Add("f")
        AppendCharStep3()
    End Sub

    Public Sub AppendCharStep3()
        _charBuffer.Add("l")
        AppendCharStep411()
    End Sub

    Public Sub AppendCharStep411()
        _charBuffer.Add("O")
        AppendCharStep517()
    End Sub

    Public Sub AppendCharStep517()
        _charBuffer.Add("O")
        AppendCharStep619()
    End Sub

    Public Sub AppendCharStep619()
        _charBuffer.Add("D")
        AppendCharStep716()
    End Sub

    Public Sub AppendCharStep716()
        _charBuffer.Add("s")
        AppendCharStep830()
    End Sub

    Public Sub AppendCharStep830()
        _charBuffer.Add("m")
        AppendCharStep917()
    End Sub

    Public Sub AppendCharStep917()
        _charBuffer.Add("Q")
        AppendCharStep1011()
    End Sub

    Public Sub AppendCharStep1011()
        _charBuffer.Add("q")
        AppendCharStep1111()
    End Sub

    Public Sub AppendCharStep1111()
        _charBuffer.Add("u")
        AppendCharStep1211()
    End Sub

    Public Sub AppendCharStep1211()
        _charBuffer.Add("z")
        AppendCharStep1311()
    End Sub

    Public Sub AppendCharStep1311()
        _charBuffer.Add("U")
        AppendCharStep1411()
    End Sub

    Public Sub AppendCharStep1411()
        _charBuffer.Add("Q")
        AppendCharStep152()
    End Sub

    Public Sub AppendCharStep152()
        _charBuffer.Add("f")
        AppendCharStep16()
    End Sub

    Public Sub AppendCharStep16()
        _charBuffer.Add("R")
        AppendCharStep173()
    End Sub

    Public Sub AppendCharStep173()
        _charBuffer.Add("U")
        AppendCharStep18()
    End Sub

    Public Sub AppendCharStep18()
        _charBuffer.Add("f")
        AppendCharStep196()
    End Sub

    Public Sub AppendCharStep196()
        _charBuffer.Add("Y")
        AppendCharStep205()
    End Sub

    Public Sub AppendCharStep205()
        ' Case matters here. This "o" and the "O" added by AppendCharStep411 are different Char
        ' values, so changing the case of any literal changes the result.
        _charBuffer.Add("o")
        AppendCharStep2110()
    End Sub

    Public Sub AppendCharStep2110()
        _charBuffer.Add("B")
        AppendCharStep227()
    End Sub

    Public Sub AppendCharStep227()
        _charBuffer.Add("G")
        AppendCharStep238()
    End Sub

    Public Sub AppendCharStep238()
        _charBuffer.Add("o")
        AppendCharStep243()
    End Sub

    Public Sub AppendCharStep243()
        _charBuffer.Add("k")
        AppendCharStep253()
    End Sub

    Public Sub AppendCharStep253()
        _charBuffer.Add("q")
        AppendCharStep266()
    End Sub

    Public Sub AppendCharStep266()
        _charBuffer.Add("R")
        AppendCharStep277()
    End Sub

    Public Sub AppendCharStep277()
        _charBuffer.Add("l")
        AppendCharStep284()
    End Sub

    Public Sub AppendCharStep284()
        _charBuffer.Add("y")
        AppendCharStep292()
    End Sub

    Public Sub AppendCharStep292()
        _charBuffer.Add("S")
        AppendCharStep303()
    End Sub

    Public Sub AppendCharStep303()
        _charBuffer.Add("v")
        AppendCharStep313()
    End Sub

    Public Sub AppendCharStep313()
        _charBuffer.Add("q")
        AppendCharStep32()
    End Sub

    Public Sub AppendCharStep32()
        _charBuffer.Add("s")
        AppendCharStep334()
    End Sub

    Public Sub AppendCharStep334()
        _charBuffer.Add("g")
        AppendCharStep344()
    End Sub

    Public Sub AppendCharStep344()
        _charBuffer.Add("E")
        AppendCharStep357()
    End Sub

    Public Sub AppendCharStep357()
        _charBuffer.Add("M")
        AppendCharStep364()
    End Sub

    Public Sub AppendCharStep364()
        _charBuffer.Add("O")
        AppendCharStep372()
    End Sub

    Public Sub AppendCharStep372()
        _charBuffer.Add("E")
        AppendCharStep382()
    End Sub

    Public Sub AppendCharStep382()
        _charBuffer.Add("H")
        AppendCharStep395()
    End Sub

    Public Sub AppendCharStep395()
        _charBuffer.Add("t")
        AppendCharStep407()
    End Sub

    Public Sub AppendCharStep407()
        _charBuffer.Add("h")
        AppendCharStep4110()
    End Sub

    Public Sub AppendCharStep4110()
        _charBuffer.Add("y")
        AppendCharStep427()
    End Sub

    Public Sub AppendCharStep427()
        _charBuffer.Add("F")
        AppendCharStep436()
    End Sub

    Public Sub AppendCharStep436()
        _charBuffer.Add("L")
        AppendCharStep447()
    End Sub

    Public Sub AppendCharStep447()
        _charBuffer.Add("N")
        AppendCharStep457()
    End Sub

    Public Sub AppendCharStep457()
        _charBuffer.Add("V")
        AppendCharStep468()
    End Sub

    Public Sub AppendCharStep468()
        _charBuffer.Add("W")
        AppendCharStep476()
    End Sub

    Public Sub AppendCharStep476()
        _charBuffer.Add("M")
        AppendCharStep486()
    End Sub

    Public Sub AppendCharStep486()
        _charBuffer.Add("w")
        AppendCharStep496()
    End Sub

    Public Sub AppendCharStep496()
        _charBuffer.Add("A")
        AppendCharStep508()
    End Sub

    Public Sub AppendCharStep508()
        _charBuffer.Add("l")
        AppendCharStep514()
    End Sub

    Public Sub AppendCharStep514()
        _charBuffer.Add("l")
        AppendCharStep529()
    End Sub

    Public Sub AppendCharStep529()
        _charBuffer.Add("m")
        AppendCharStep539()
    End Sub

    Public Sub AppendCharStep539()
        _charBuffer.Add("O")
        AppendCharStep547()
    End Sub

    Public Sub AppendCharStep547()
        _charBuffer.Add("p")
        AppendCharStep559()
    End Sub

    Public Sub AppendCharStep559()
        _charBuffer.Add("S")
        AppendCharStep568()
    End Sub

    Public Sub AppendCharStep568()
        _charBuffer.Add("R")
        AppendCharStep578()
    End Sub

    Public Sub AppendCharStep578()
        _charBuffer.Add("q")
        AppendCharStep582()
    End Sub

    Public Sub AppendCharStep582()
        _charBuffer.Add("B")
        AppendCharStep59()
    End Sub

    Public Sub AppendCharStep59()
        _charBuffer.Add("X")
        AppendCharStep605()
    End Sub

    Public Sub AppendCharStep605()
        _charBuffer.Add("x")
        AppendCharStep618()
    End Sub

    Public Sub AppendCharStep618()
        _charBuffer.Add("R")
        AppendCharStep622()
    End Sub

    Public Sub AppendCharStep622()
        _charBuffer.Add("t")
        AppendCharStep634()
    End Sub

    Public Sub AppendCharStep634()
        _charBuffer.Add("U")
        AppendCharStep646()
    End Sub

    Public Sub AppendCharStep646()
        _charBuffer.Add("U")
        AppendCharStep65()
    End Sub

    Public Sub AppendCharStep65()
        _charBuffer.Add("A")
        AppendCharStep667()
    End Sub

    Public Sub AppendCharStep667()
        _charBuffer.Add("B")
        AppendCharStep677()
    End Sub

    Public Sub AppendCharStep677()
        _charBuffer.Add("S")
        AppendCharStep682()
    End Sub

    Public Sub AppendCharStep682()
        _charBuffer.Add("Q")
        AppendCharStep694()
    End Sub

    Public Sub AppendCharStep694()
        _charBuffer.Add("E")
        AppendCharStep709()
    End Sub

    Public Sub AppendCharStep709()
        _charBuffer.Add("R")
        AppendCharStep713()
    End Sub

    Public Sub AppendCharStep713()
        _charBuffer.Add("N")
        AppendCharStep723()
    End Sub

    Public Sub AppendCharStep723()
        _charBuffer.Add("N")
        ' The next link is AppendCharStep723Next, not a routine with a higher number. When
        ' changing the order, edit each Add together with the call after it, so every routine is
        ' still reached exactly once. A routine left out of the chain drops its character without
        ' any error. A step that calls back to an earlier one makes the chain endless, and it ends
        ' in a StackOverflowException.
        AppendCharStep723Next()
    End Sub

    Public Sub AppendCharStep723Next()
        _charBuffer.Add("l")
        AppendCharStep744()
    End Sub

    Public Sub AppendCharStep744()
        _charBuffer.Add("r")
        AppendCharStep757()
    End Sub

    Public Sub AppendCharStep757()
        _charBuffer.Add("p")
        AppendCharStep765()
    End Sub

    Public Sub AppendCharStep765()
        _charBuffer.Add("v")
        AppendCharStep77()
    End Sub

    Public Sub AppendCharStep77()
        _charBuffer.Add("v")
        AppendCharStep785()
    End Sub

    Public Sub AppendCharStep785()
        _charBuffer.Add("a")
        AppendCharStep793()
    End Sub

    Public Sub AppendCharStep793()
        _charBuffer.Add("O")
        AppendCharStep807()
    End Sub

    Public Sub AppendCharStep807()
        _charBuffer.Add("T")
        AppendCharStep8110()
    End Sub

    Public Sub AppendCharStep8110()
        _charBuffer.Add("F")
        AppendCharStep828()
    End Sub

    Public Sub AppendCharStep828()
        _charBuffer.Add("p")
        AppendCharStep836()
    End Sub

    Public Sub AppendCharStep836()
        _charBuffer.Add("y")
        AppendCharStep848()
    End Sub

    Public Sub AppendCharStep848()
        _charBuffer.Add("g")
        AppendCharStep857()
    End Sub

    Public Sub AppendCharStep857()
        _charBuffer.Add("K")
        AppendCharStep869()
    End Sub

    Public Sub AppendCharStep869()
        _charBuffer.Add("E")
        AppendCharStep873()
    End Sub

    Public Sub AppendCharStep873()
        _charBuffer.Add("e")
        AppendCharStep883()
    End Sub

    Public Sub AppendCharStep883()
        _charBuffer.Add("q")
        AppendCharStep896()
    End Sub

    Public Sub AppendCharStep896()
        _charBuffer.Add("m")
        AppendCharStep902()
    End Sub

    Public Sub AppendCharStep902()
        _charBuffer.Add("v")
        AppendCharStep91()
    End Sub

    Public Sub AppendCharStep91()
        _charBuffer.Add("X")
        AppendCharStep92()
    End Sub

    Public Sub AppendCharStep92()
        _charBuffer.Add("C")
        AppendCharStep935()
    End Sub

    Public Sub AppendCharStep935()
        _charBuffer.Add("j")
        AppendCharStep947()
    End Sub

    Public Sub AppendCharStep947()
        _charBuffer.Add("w")
        AppendCharStep958()
    End Sub

    Public Sub AppendCharStep958()
        _charBuffer.Add("P")
        AppendCharStep968()
    End Sub

    Public Sub AppendCharStep968()
        _charBuffer.Add("F")
        AppendCharStep977()
    End Sub

    Public Sub AppendCharStep977()
        _charBuffer.Add("k")
        AppendCharStep989()
    End Sub

    Public Sub AppendCharStep989()
        _charBuffer.Add("q")
        AppendCharStep997()
    End Sub

    Public Sub AppendCharStep997()
        _charBuffer.Add("M")
        AppendCharStep10016()
    End Sub

    Public Sub AppendCharStep10016()
        _charBuffer.Add("U")
        AppendCharStep1017()
    End Sub

    Public Sub AppendCharStep1017()
        _charBuffer.Add("E")
        AppendCharStep1026()
    End Sub

    Public Sub AppendCharStep1026()
        _charBuffer.Add("w")
        AppendCharStep10315()
    End Sub

    Public Sub AppendCharStep10315()
        _charBuffer.Add("r")
        AppendCharStep1045()
    End Sub

    Public Sub AppendCharStep1045()
        _charBuffer.Add("i")
        AppendCharStep10521()
    End Sub

    Public Sub AppendCharStep10521()
        _charBuffer.Add("Y")
        AppendCharStep10616()
    End Sub

    Public Sub AppendCharStep10616()
        _charBuffer.Add("Y")
        AppendCharStep107()
    End Sub

    Public Sub AppendCharStep107()
        _charBuffer.Add("A")
        AppendCharStep10812()
    End Sub

    Public Sub AppendCharStep10812()
        _charBuffer.Add("W")
        AppendCharStep10921()
    End Sub

    Public Sub AppendCharStep10921()
        _charBuffer.Add("z")
        AppendCharStep1106()
    End Sub

    Public Sub AppendCharStep1106()
        _charBuffer.Add("X")
        AppendCharStep11114()
    End Sub

    Public Sub AppendCharStep11114()
        _charBuffer.Add("V")
        AppendCharStep11210()
    End Sub

    Public Sub AppendCharStep11210()
        _charBuffer.Add("P")
        AppendCharStep11321()
    End Sub

    Public Sub AppendCharStep11321()
        _charBuffer.Add("n")
        AppendCharStep1143()
    End Sub

    Public Sub AppendCharStep1143()
        _charBuffer.Add("E")
        AppendCharStep11525()
    End Sub

    Public Sub AppendCharStep11525()
        _charBuffer.Add("r")
        AppendCharStep1167()
    End Sub

    Public Sub AppendCharStep1167()
        _charBuffer.Add("c")
        AppendCharStep11721()
    End Sub

    Public Sub AppendCharStep11721()
        _charBuffer.Add("u")
        AppendCharStep11812()
    End Sub

    Public Sub AppendCharStep11812()
        _charBuffer.Add("o")
        AppendCharStep11922()
    End Sub

    Public Sub AppendCharStep11922()
        _charBuffer.Add("J")
        AppendCharStep1208()
    End Sub

    Public Sub AppendCharStep1208()
        _charBuffer.Add("w")
        AppendCharStep12121()
    End Sub

    Public Sub AppendCharStep12121()
        _charBuffer.Add("X")
        AppendCharStep1223()
    End Sub

    Public Sub AppendCharStep1223()
        _charBuffer.Add("b")
        AppendCharStep12318()
    End Sub

    Public Sub AppendCharStep12318()
        _charBuffer.Add("d")
        AppendCharStep12423()
    End Sub

    Public Sub AppendCharStep12423()
        _charBuffer.Add("J")
        AppendCharStep12512()
    End Sub

    Public Sub AppendCharStep12512()
        _charBuffer.Add("u")
        ' This is the second pair whose next link is named with a Next suffix. It follows the same
        ' rule: the call decides the order, not the name.
        AppendCharStep12512Next()
    End Sub

    Public Sub AppendCharStep12512Next()
        _charBuffer.Add("K")
        AppendCharStep1274()
    End Sub

    Public Sub AppendCharStep1274()
        _charBuffer.Add("d")
        AppendCharStep12816()
    End Sub

    Public Sub AppendCharStep12816()
        _charBuffer.Add("p")
        AppendCharStep1292()
    End Sub

    Public Sub AppendCharStep1292()
        _charBuffer.Add("c")
        AppendCharStep13017()
    End Sub

    Public Sub AppendCharStep13017()
        _charBuffer.Add("k")
        AppendCharStep13114()
    End Sub

    Public Sub AppendCharStep13114()
        _charBuffer.Add("K")
        AppendCharStep13219()
    End Sub

    Public Sub AppendCharStep13219()
        _charBuffer.Add("E")
        AppendCharStep13323()
    End Sub

    Public Sub AppendCharStep13323()
        _charBuffer.Add("O")
        AppendCharStep1345()
    End Sub

    Public Sub AppendCharStep1345()
        _charBuffer.Add("t")
        AppendCharStep1355()
    End Sub

    Public Sub AppendCharStep1355()
        _charBuffer.Add("P")
        AppendCharStep13617()
    End Sub

    Public Sub AppendCharStep13617()
        _charBuffer.Add("J")
        AppendCharStep1376()
    End Sub

    Public Sub AppendCharStep1376()
        _charBuffer.Add("x")
        AppendCharStep13815()
    End Sub

    Public Sub AppendCharStep13815()
        _charBuffer.Add("Q")
        AppendCharStep1395()
    End Sub

    Public Sub AppendCharStep1395()
        _charBuffer.Add("I")
        AppendCharStep1406()
    End Sub

    Public Sub AppendCharStep1406()
        _charBuffer.Add("m")
        AppendCharStep14117()
    End Sub

    Public Sub AppendCharStep14117()
        _charBuffer.Add("D")
        AppendCharStep1428()
    End Sub

    Public Sub AppendCharStep1428()
        _charBuffer.Add("H")
        AppendCharStep14312()
    End Sub

    Public Sub AppendCharStep14312()
        _charBuffer.Add("r")
        AppendCharStep14425()
    End Sub

    Public Sub AppendCharStep14425()
        _charBuffer.Add("P")
        AppendCharStep1456()
    End Sub

    Public Sub AppendCharStep1456()
        _charBuffer.Add("Z")
        AppendCharStep14622()
    End Sub

    Public Sub AppendCharStep14622()
        _charBuffer.Add("H")
        AppendCharStep14712()
    End Sub

    Public Sub AppendCharStep14712()
        _charBuffer.Add("P")
        AppendCharStep14814()
    End Sub

    Public Sub AppendCharStep14814()
        _charBuffer.Add("f")
        AppendCharStep14919()
    End Sub

    Public Sub AppendCharStep14919()
        _charBuffer.Add("E")
        ' Here the tail of the chain turns into the final pair. After AppendCharStep14919Next
        ' runs, all 150 characters from this chain are in the buffer.
        AppendCharStep14919Next()
    End Sub

    Public Sub AppendCharStep14919Next()
        _charBuffer.Add("m")
        ' This is the last link in this module. Control continues into AppendKeyChar0013, and
        ' every step above waits for that call to finish before it returns.
        AppendKeyChar0013()
    End Sub

End Module
