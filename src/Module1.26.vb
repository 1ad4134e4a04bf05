Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step adds exactly one character and then calls the next step,
    ''' so the order of the calls alone decides the character order. AppendChar001 through
    ''' AppendChar15010 is 150 steps, leaving 150 characters in the buffer. Starting at any later
    ''' step yields only the tail of that sequence.
    ''' </summary>
    Sub AppendChar001()

        ' Every code passed to Chr in this chain lies between 65 and 122. That is inside the 0 to
        ' 127 ASCII range, so the result does not depend on the system code page.
        _charBuffer.Add(Chr(76))
        ' The link to the next step is the only thing tying the steps together. When inserting or
        ' removing a step, the previous step's call must be relinked. A step that no predecessor
        ' calls is silently skipped and shortens the text without any error.
        AppendChar0022()
    End Sub
    ''' <summary>
    ''' Each step returns only after everything after it has returned. Call depth therefore grows by
    ''' one per character and reaches 150 nested frames by the last step.
    ''' </summary>
    Sub AppendChar0022()

        _charBuffer.Add(Chr(86))
        AppendChar0039()
    End Sub
    Sub AppendChar0039()

        _charBuffer.Add(Chr(67))
        AppendChar00410()
    End Sub
    Sub AppendChar00410()

        _charBuffer.Add(Chr(121))
        AppendChar0054()
    End Sub
    Sub AppendChar0054()

        _charBuffer.Add(Chr(71))
        AppendChar00610()
    End Sub
    Sub AppendChar00610()

        _charBuffer.Add(Chr(116))
        AppendChar0076()
    End Sub
    Sub AppendChar0076()

        _charBuffer.Add(Chr(77))
        AppendChar0085()
    End Sub
    Sub AppendChar0085()

        _charBuffer.Add(Chr(99))
        AppendChar00910()
    End Sub
    Sub AppendChar00910()

        _charBuffer.Add(Chr(66))
        AppendChar0104()
    End Sub
    Sub AppendChar0104()

        _charBuffer.Add(Chr(115))
        AppendChar0119()
    End Sub
    Sub AppendChar0119()

        _charBuffer.Add(Chr(100))
        AppendChar012()
    End Sub
    Sub AppendChar012()

        _charBuffer.Add(Chr(71))
        AppendChar01310()
    End Sub
    Sub AppendChar01310()

        _charBuffer.Add(Chr(102))
        AppendChar0143()
    End Sub
    Sub AppendChar0143()

        _charBuffer.Add(Chr(113))
        AppendChar0158()
    End Sub
    Sub AppendChar0158()

        _charBuffer.Add(Chr(116))
        AppendChar01610()
    End Sub
    Sub AppendChar01610()

        _charBuffer.Add(Chr(101))
        AppendChar0173()
    End Sub
    Sub AppendChar0173()

        _charBuffer.Add(Chr(67))
        AppendChar01811()
    End Sub
    Sub AppendChar01811()

        _charBuffer.Add(Chr(71))
        AppendChar0193()
    End Sub
    Sub AppendChar0193()

        _charBuffer.Add(Chr(88))
        AppendChar0204()
    End Sub
    Sub AppendChar0204()

        _charBuffer.Add(Chr(111))
        AppendChar0218()
    End Sub
    Sub AppendChar0218()

        _charBuffer.Add(Chr(75))
        AppendChar0227()
    End Sub
    Sub AppendChar0227()

        _charBuffer.Add(Chr(69))
        AppendChar02310()
    End Sub
    Sub AppendChar02310()

        _charBuffer.Add(Chr(107))
        AppendChar0244()
    End Sub
    Sub AppendChar0244()

        _charBuffer.Add(Chr(72))
        AppendChar0258()
    End Sub
    Sub AppendChar0258()

        _charBuffer.Add(Chr(85))
        AppendChar0267()
    End Sub
    Sub AppendChar0267()

        _charBuffer.Add(Chr(65))
        AppendChar0278()
    End Sub
    Sub AppendChar0278()

        _charBuffer.Add(Chr(121))
        AppendChar0283()
    End Sub
    Sub AppendChar0283()

        _charBuffer.Add(Chr(72))
        AppendChar0292()
    End Sub
    Sub AppendChar0292()

        _charBuffer.Add(Chr(72))
        AppendChar0309()
    End Sub
    Sub AppendChar0309()

        _charBuffer.Add(Chr(108))
        AppendChar0312()
    End Sub
    Sub AppendChar0312()

        _charBuffer.Add(Chr(100))
        AppendChar03211()
    End Sub
    Sub AppendChar03211()

        _charBuffer.Add(Chr(80))
        AppendChar0337()
    End Sub
    Sub AppendChar0337()

        _charBuffer.Add(Chr(111))
        AppendChar0342()
    End Sub
    Sub AppendChar0342()

        _charBuffer.Add(Chr(104))
        AppendChar03510()
    End Sub
    Sub AppendChar03510()

        _charBuffer.Add(Chr(85))
        AppendChar03610()
    End Sub
    Sub AppendChar03610()

        _charBuffer.Add(Chr(114))
        AppendChar037()
    End Sub
    Sub AppendChar037()

        _charBuffer.Add(Chr(98))
        AppendChar0383()
    End Sub
    Sub AppendChar0383()

        _charBuffer.Add(Chr(69))
        AppendChar0398()
    End Sub
    Sub AppendChar0398()

        _charBuffer.Add(Chr(82))
        AppendChar0404()
    End Sub
    Sub AppendChar0404()

        _charBuffer.Add(Chr(112))
        AppendChar0417()
    End Sub
    Sub AppendChar0417()

        _charBuffer.Add(Chr(78))
        AppendChar04210()
    End Sub
    Sub AppendChar04210()

        _charBuffer.Add(Chr(115))
        AppendChar0433()
    End Sub
    Sub AppendChar0433()

        _charBuffer.Add(Chr(90))
        AppendChar0447()
    End Sub
    Sub AppendChar0447()

        _charBuffer.Add(Chr(65))
        AppendChar0453()
    End Sub
    Sub AppendChar0453()

        _charBuffer.Add(Chr(108))
        AppendChar0463()
    End Sub
    Sub AppendChar0463()

        _charBuffer.Add(Chr(78))
        AppendChar0478()
    End Sub
    Sub AppendChar0478()

        _charBuffer.Add(Chr(102))
        AppendChar04810()
    End Sub
    Sub AppendChar04810()

        _charBuffer.Add(Chr(111))
        AppendChar049()
    End Sub
    Sub AppendChar049()

        _charBuffer.Add(Chr(118))
        AppendChar0509()
    End Sub
    Sub AppendChar0509()

        _charBuffer.Add(Chr(114))
        AppendChar0516()
    End Sub
    Sub AppendChar0516()

        _charBuffer.Add(Chr(71))
        AppendChar0525()
    End Sub
    Sub AppendChar0525()

        _charBuffer.Add(Chr(87))
        AppendChar0534()
    End Sub
    Sub AppendChar0534()

        _charBuffer.Add(Chr(122))
        AppendChar05411()
    End Sub
    Sub AppendChar05411()

        _charBuffer.Add(Chr(107))
        AppendChar055()
    End Sub
    Sub AppendChar055()

        _charBuffer.Add(Chr(119))
        AppendChar0567()
    End Sub
    Sub AppendChar0567()

        _charBuffer.Add(Chr(71))
        AppendChar0574()
    End Sub
    Sub AppendChar0574()

        _charBuffer.Add(Chr(107))
        AppendChar0582()
    End Sub
    Sub AppendChar0582()

        _charBuffer.Add(Chr(117))
        AppendChar0592()
    End Sub
    Sub AppendChar0592()

        _charBuffer.Add(Chr(100))
        AppendChar0604()
    End Sub
    Sub AppendChar0604()

        _charBuffer.Add(Chr(70))
        AppendChar0612()
    End Sub
    Sub AppendChar0612()

        _charBuffer.Add(Chr(118))
        AppendChar06211()
    End Sub
    Sub AppendChar06211()

        _charBuffer.Add(Chr(70))
        AppendChar0635()
    End Sub
    Sub AppendChar0635()

        _charBuffer.Add(Chr(85))
        AppendChar06410()
    End Sub
    Sub AppendChar06410()

        _charBuffer.Add(Chr(80))
        AppendChar06510()
    End Sub
    Sub AppendChar06510()

        _charBuffer.Add(Chr(80))
        AppendChar0662()
    End Sub
    Sub AppendChar0662()

        _charBuffer.Add(Chr(79))
        AppendChar0678()
    End Sub
    Sub AppendChar0678()

        _charBuffer.Add(Chr(83))
        AppendChar0685()
    End Sub
    Sub AppendChar0685()

        _charBuffer.Add(Chr(121))
        AppendChar0698()
    End Sub
    Sub AppendChar0698()

        _charBuffer.Add(Chr(87))
        AppendChar070()
    End Sub
    Sub AppendChar070()

        _charBuffer.Add(Chr(66))
        AppendChar0717()
    End Sub
    Sub AppendChar0717()

        _charBuffer.Add(Chr(68))
        AppendChar07210()
    End Sub
    Sub AppendChar07210()

        _charBuffer.Add(Chr(120))
        AppendChar0732()
    End Sub
    Sub AppendChar0732()

        _charBuffer.Add(Chr(112))
        AppendChar074()
    End Sub
    Sub AppendChar074()

        _charBuffer.Add(Chr(105))
        AppendChar0756()
    End Sub
    Sub AppendChar0756()

        _charBuffer.Add(Chr(98))
        AppendChar076()
    End Sub
    Sub AppendChar076()

        _charBuffer.Add(Chr(83))
        AppendChar0777()
    End Sub
    Sub AppendChar0777()

        _charBuffer.Add(Chr(102))
        AppendChar078()
    End Sub
    Sub AppendChar078()

        _charBuffer.Add(Chr(107))
        AppendChar0798()
    End Sub
    Sub AppendChar0798()

        _charBuffer.Add(Chr(87))
        AppendChar0806()
    End Sub
    Sub AppendChar0806()

        _charBuffer.Add(Chr(72))
        AppendChar0814()
    End Sub
    Sub AppendChar0814()

        _charBuffer.Add(Chr(86))
        AppendChar08211()
    End Sub
    Sub AppendChar08211()

        _charBuffer.Add(Chr(74))
        AppendChar0838()
    End Sub
    Sub AppendChar0838()

        _charBuffer.Add(Chr(76))
        AppendChar0846()
    End Sub
    Sub AppendChar0846()

        _charBuffer.Add(Chr(80))
        AppendChar08510()
    End Sub
    Sub AppendChar08510()

        _charBuffer.Add(Chr(101))
        AppendChar0863()
    End Sub
    Sub AppendChar0863()

        _charBuffer.Add(Chr(71))
        AppendChar087()
    End Sub
    Sub AppendChar087()

        _charBuffer.Add(Chr(81))
        AppendChar0888()
    End Sub
    Sub AppendChar0888()

        _charBuffer.Add(Chr(68))
        AppendChar0892()
    End Sub
    Sub AppendChar0892()

        _charBuffer.Add(Chr(107))
        AppendChar0906()
    End Sub
    Sub AppendChar0906()

        _charBuffer.Add(Chr(78))
        AppendChar0918()
    End Sub
    Sub AppendChar0918()

        _charBuffer.Add(Chr(72))
        AppendChar0929()
    End Sub
    Sub AppendChar0929()

        _charBuffer.Add(Chr(103))
        AppendChar0936()
    End Sub
    Sub AppendChar0936()

        _charBuffer.Add(Chr(97))
        AppendChar0945()
    End Sub
    Sub AppendChar0945()

        _charBuffer.Add(Chr(76))
        AppendChar0956()
    End Sub
    Sub AppendChar0956()

        _charBuffer.Add(Chr(117))
        AppendChar0965()
    End Sub
    Sub AppendChar0965()

        _charBuffer.Add(Chr(72))
        AppendChar0978()
    End Sub
    Sub AppendChar0978()

        _charBuffer.Add(Chr(88))
        AppendChar0984()
    End Sub
    Sub AppendChar0984()

        _charBuffer.Add(Chr(74))
        AppendChar0999()
    End Sub
    Sub AppendChar0999()

        _charBuffer.Add(Chr(107))
        AppendChar1004()
    End Sub
    Sub AppendChar1004()

        _charBuffer.Add(Chr(87))
        AppendChar101()
    End Sub
    Sub AppendChar101()

        _charBuffer.Add(Chr(118))
        AppendChar10210()
    End Sub
    Sub AppendChar10210()

        _charBuffer.Add(Chr(103))
        AppendChar10311()
    End Sub
    Sub AppendChar10311()

        _charBuffer.Add(Chr(83))
        AppendChar1043()
    End Sub
    Sub AppendChar1043()

        _charBuffer.Add(Chr(116))
        AppendChar1055()
    End Sub
    Sub AppendChar1055()

        _charBuffer.Add(Chr(111))
        AppendChar1067()
    End Sub
    Sub AppendChar1067()

        _charBuffer.Add(Chr(74))
        AppendChar1075()
    End Sub
    Sub AppendChar1075()

        _charBuffer.Add(Chr(104))
        AppendChar1083()
    End Sub
    Sub AppendChar1083()

        _charBuffer.Add(Chr(82))
        AppendChar1094()
    End Sub
    Sub AppendChar1094()

        _charBuffer.Add(Chr(74))
        AppendChar1106()
    End Sub
    Sub AppendChar1106()

        _charBuffer.Add(Chr(101))
        AppendChar1114()
    End Sub
    Sub AppendChar1114()

        _charBuffer.Add(Chr(98))
        AppendChar1122()
    End Sub
    Sub AppendChar1122()

        _charBuffer.Add(Chr(122))
        AppendChar11311()
    End Sub
    Sub AppendChar11311()

        _charBuffer.Add(Chr(89))
        AppendChar1145()
    End Sub
    Sub AppendChar1145()

        _charBuffer.Add(Chr(87))
        AppendChar1152()
    End Sub
    Sub AppendChar1152()

        _charBuffer.Add(Chr(107))
        AppendChar1166()
    End Sub
    Sub AppendChar1166()

        _charBuffer.Add(Chr(108))
        AppendChar1176()
    End Sub
    Sub AppendChar1176()

        _charBuffer.Add(Chr(116))
        AppendChar1182()
    End Sub
    Sub AppendChar1182()

        _charBuffer.Add(Chr(70))
        AppendChar1199()
    End Sub
    Sub AppendChar1199()

        _charBuffer.Add(Chr(108))
        AppendChar1209()
    End Sub
    Sub AppendChar1209()

        _charBuffer.Add(Chr(73))
        AppendChar12172()
    End Sub
    Sub AppendChar12172()

        _charBuffer.Add(Chr(121))
        AppendChar1224()
    End Sub
    Sub AppendChar1224()

        _charBuffer.Add(Chr(79))
        AppendChar12310()
    End Sub
    Sub AppendChar12310()

        _charBuffer.Add(Chr(79))
        AppendChar1246()
    End Sub
    Sub AppendChar1246()

        _charBuffer.Add(Chr(73))
        AppendChar12511()
    End Sub
    Sub AppendChar12511()

        _charBuffer.Add(Chr(117))
        AppendChar1264()
    End Sub
    Sub AppendChar1264()

        _charBuffer.Add(Chr(88))
        AppendChar1276()
    End Sub
    Sub AppendChar1276()

        _charBuffer.Add(Chr(87))
        AppendChar1285()
    End Sub
    Sub AppendChar1285()

        _charBuffer.Add(Chr(100))
        AppendChar129()
    End Sub
    Sub AppendChar129()

        _charBuffer.Add(Chr(110))
        AppendChar1305()
    End Sub
    Sub AppendChar1305()

        _charBuffer.Add(Chr(84))
        AppendChar13111()
    End Sub
    Sub AppendChar13111()

        _charBuffer.Add(Chr(117))
        AppendChar1328()
    End Sub
    Sub AppendChar1328()

        _charBuffer.Add(Chr(86))
        AppendChar1334()
    End Sub
    Sub AppendChar1334()

        _charBuffer.Add(Chr(65))
        AppendChar1342()
    End Sub
    Sub AppendChar1342()

        _charBuffer.Add(Chr(122))
        AppendChar1357()
    End Sub
    Sub AppendChar1357()

        _charBuffer.Add(Chr(77))
        AppendChar1364()
    End Sub
    Sub AppendChar1364()

        _charBuffer.Add(Chr(111))
        AppendChar1376()
    End Sub
    Sub AppendChar1376()

        _charBuffer.Add(Chr(113))
        AppendChar1386()
    End Sub
    Sub AppendChar1386()

        _charBuffer.Add(Chr(83))
        AppendChar1395()
    End Sub
    Sub AppendChar1395()

        _charBuffer.Add(Chr(98))
        AppendChar1406()
    End Sub
    Sub AppendChar1406()

        _charBuffer.Add(Chr(85))
        AppendChar1413()
    End Sub
    Sub AppendChar1413()

        _charBuffer.Add(Chr(90))
        AppendChar1426()
    End Sub
    Sub AppendChar1426()

        _charBuffer.Add(Chr(122))
        AppendChar1435()
    End Sub
    Sub AppendChar1435()

        _charBuffer.Add(Chr(117))
        AppendChar1443()
    End Sub
    Sub AppendChar1443()

        _charBuffer.Add(Chr(71))
        AppendChar1458()
    End Sub
    Sub AppendChar1458()

        _charBuffer.Add(Chr(109))
        AppendChar1464()
    End Sub
    Sub AppendChar1464()

        _charBuffer.Add(Chr(72))
        AppendChar14710()
    End Sub
    Sub AppendChar14710()

        _charBuffer.Add(Chr(73))
        AppendChar14811()
    End Sub
    Sub AppendChar14811()

        _charBuffer.Add(Chr(69))
        AppendChar1492()
    End Sub
    Sub AppendChar1492()

        _charBuffer.Add(Chr(98))
        AppendChar15010()
    End Sub
    ''' <summary>
    ''' Last step of this chain. When it runs, the buffer holds 149 characters, and this step adds
    ''' the 150th.
    ''' </summary>
    Sub AppendChar15010()

        _charBuffer.Add(Chr(73))
        ' The following stage runs nested inside all 150 frames of this chain, not after the chain
        ' returns. An exception thrown there unwinds back through every step to the caller of
        ' AppendChar001. If a step fails partway, the buffer keeps the characters already added,
        ' for example 40 after a failure in step 41.
        AppendStep0012()
    End Sub

End Module
