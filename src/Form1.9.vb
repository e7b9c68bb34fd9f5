' Turns a double-click on the list box into playback: the handler compares the selected entry's
' text against a fixed set of literals and, for the one that matches, points the wmp control at a
' hosted .asx file and captions Label2 with the entry text. Each matching branch also sets
' Flash1's Movie to a one-character value and raises wmp together with Button4, Button16, Label2,
' TextBox1 and Button6 so they sit above the rest of the form. The only state involved is those
' controls' properties and z-order, which the rest of the form shares. Nothing is kept between
' double-clicks, so each one rebuilds everything from the current selection. An entry whose text
' matches no literal leaves every control untouched.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every double-click of the list box. It works from SelectedItem at that moment, not
    ''' from where the pointer is. The body is a flat run of If blocks, one literal each, and every
    ''' block holds the whole switch-over. Adding a channel therefore means adding the entry to the
    ''' list box and a complete block here, with the literal matching the entry text character for
    ''' character. Double-clicking the entry that is already playing runs its block again and
    ''' assigns the same URL a second time.
    ''' </summary>
    Private Sub ListBoxBRAZIL_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxBRAZIL.DoubleClick
        ' SelectedItem is typed Object, so = is a late-bound comparison with the String literal.
        ' With nothing selected it is Nothing, which Visual Basic compares as an empty string, so
        ' the test is False rather than an exception. The whole string must match, and unless the
        ' project sets Option Compare Text, letter case must agree too.
        If ListBoxBRAZIL.SelectedItem = "AII TV" Then
            ' Chr(34) is the double-quote character, so Movie becomes a one-character string
            ' instead of whatever Flash1 held before. Every branch does this first, before raising
            ' the player or loading a URL.
            Me.Flash1.Movie = Chr(34)
            ' Each BringToFront moves a control to the top of the z-order within its container, so
            ' the control raised last ends up highest. Raising wmp first and the other five after
            ' it leaves, from top down: Button6, TextBox1, Label2, Button16, Button4, then wmp.
            ' Moving wmp's call later would let the player cover whichever of those controls it
            ' overlaps.
            Call Me.wmp.BringToFront()
            ' Call is optional before a Sub invocation and changes nothing; the handler writes
            ' every restacking call this way.
            Call Me.Button4.BringToFront()
            ' Button16 is only restacked here. None of its properties change, so its text and
            ' enabled state stay as the rest of the form left them.
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            ' TextBox1 is raised but its Text is not touched, so whatever it held before the
            ' double-click is still shown above the player.
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' .asx is the extension of a Windows Media metafile, a small playlist pointing at the
            ' actual stream, and assigning URL hands that location to the wmp control. The query
            ' string is identical in every branch; only the file name before it differs.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/AIITV.asx?attredirects=0&d=1"
            ' The caption is always the entry text followed by " : : BRAZIL", which adds 11
            ' characters, so this six-character entry gives a 17-character caption. Label2 is the
            ' only place the form shows which entry was loaded. When an entry is renamed, this
            ' text has to be changed along with the literal on the If line.
            Me.Label2.Text = "AII TV : : BRAZIL"
        End If
        ' These are separate If blocks, not ElseIf, so every literal is tested on every
        ' double-click, even after an earlier one has matched. Because no two literals are equal,
        ' at most one block runs. If a literal were ever duplicated, both blocks would run in
        ' order, and the later block's URL and caption would be what remains.
        If ListBoxBRAZIL.SelectedItem = "AR TV" Then
            ' The Flash1 reset sits inside each branch rather than before the chain. That is why
            ' an entry with no matching literal leaves Flash1 exactly as it was.
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            ' Button6 is raised last in every branch, so it is the topmost of the six controls
            ' whenever any entry matches.
            Call Me.Button6.BringToFront()
            ' The file name is written by hand, not computed from the entry text: here it is the
            ' entry's letters with the space dropped. Other branches also change letter case or
            ' append a suffix, so no single rule turns a literal into its file name, and each URL
            ' must be kept exactly as written.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/ARTV.asx?attredirects=0&d=1"
            Me.Label2.Text = "AR TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "ATALAIA NET" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' Here an all-capitals entry maps to a file name with only initial capitals. This is
            ' one of several casing patterns in the chain.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/AtalaiaNet.asx?attredirects=0&d=1"
            Me.Label2.Text = "ATALAIA NET : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "BOA VONTADE" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/BoaVontade.asx?attredirects=0&d=1"
            Me.Label2.Text = "BOA VONTADE : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "CANAL 21" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/Canal21.asx?attredirects=0&d=1"
            ' This eight-character entry gives a 19-character caption: 8 plus the 11 characters of
            ' " : : BRAZIL".
            Me.Label2.Text = "CANAL 21 : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "CANAL INTEGRACION" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/CanalIntegracion.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANAL INTEGRACION : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "D PLUS TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/DplusTV.asx?attredirects=0&d=1"
            Me.Label2.Text = "D PLUS TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "FNC TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' Unlike the branch just above, this file name keeps the entry's capitals and only
            ' removes the space. Casing is chosen branch by branch.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/FNCTV.asx?attredirects=0&d=1"
            Me.Label2.Text = "FNC TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "IEQ" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' The entry contains no space, so its file name is the entry text unchanged. This is
            ' the one pattern where the literal and the file name agree letter for letter.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/IEQ.asx?attredirects=0&d=1"
            ' A three-character entry yields a 14-character caption.
            Me.Label2.Text = "IEQ : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "IGREJA EVANGELICA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/IgrejaEvangelica.asx?attredirects=0&d=1"
            Me.Label2.Text = "IGREJA EVANGELICA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "NBR TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/NBRTV.asx?attredirects=0&d=1"
            Me.Label2.Text = "NBR TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "NOVO TEMPO" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/NovoTempo.asx?attredirects=0&d=1"
            Me.Label2.Text = "NOVO TEMPO : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "REDE FAMILIA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RedeFamilia.asx?attredirects=0&d=1"
            Me.Label2.Text = "REDE FAMILIA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "REDE GOSPEL" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RedeGospel.asx?attredirects=0&d=1"
            Me.Label2.Text = "REDE GOSPEL : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "REDE RECORD" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' In this file name only the first letter of the second word keeps its capital, while
            ' neighbouring names capitalise each word. Copying the casing of a nearby branch would
            ' produce a different file name.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/Rederecord.asx?attredirects=0&d=1"
            Me.Label2.Text = "REDE RECORD : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "REDE TV RONDONIA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RedeTVRondonia.asx?attredirects=0&d=1"
            Me.Label2.Text = "REDE TV RONDONIA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "REDE TV SUL" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' Here the last word of the file name stays fully in capitals, unlike the mixed-case
            ' second word in the branch above.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RedeTVSUL.asx?attredirects=0&d=1"
            Me.Label2.Text = "REDE TV SUL : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "RTVE" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' As with the other space-free entry earlier, the literal is reused unchanged as the
            ' file name.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RTVE.asx?attredirects=0&d=1"
            Me.Label2.Text = "RTVE : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "SBT TV JANGADEIRO" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/SBTTVJangadeiro.asx?attredirects=0&d=1"
            Me.Label2.Text = "SBT TV JANGADEIRO : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV ALTEROSA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVAlterosa.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV ALTEROSA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV AZ" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVAZ.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV AZ : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV CAMARA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCamara.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV CAMARA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV CRISTO" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCristo.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV CRISTO : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV FORTALEZA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVFortaleza.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV FORTALEZA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV JORNET" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVJornet.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV JORNET : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV MOCINHA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVMocinha.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV MOCINHA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV PREVE" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVPreve.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV PREVE : : BRAZIL"
        End If
        ' This literal begins with the same three letters as a shorter literal near the end of the
        ' chain. Because = compares whole strings, neither entry can fall into the other's branch.
        If ListBoxBRAZIL.SelectedItem = "TVE BAHIA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVEBahia.asx?attredirects=0&d=1"
            Me.Label2.Text = "TVE BAHIA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "UCGTV CANAL 24" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/UCGTVCanal24.asx?attredirects=0&d=1"
            Me.Label2.Text = "UCGTV CANAL 24 : : BRAZIL"
        End If
        ' The literals restart from the start of the alphabet here. Branch order has no effect on
        ' which block runs, because at most one literal can equal the selection, so a new branch
        ' can go anywhere in the chain.
        If ListBoxBRAZIL.SelectedItem = "ALCE" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' Up to the branch above, no file name carries a suffix after the compacted entry
            ' text. From this branch on, many do, so the suffix has to be checked branch by
            ' branch.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/ALCEBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "ALCE : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "ANTENA 10" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/Antena10Brazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "ANTENA 10 : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "CANAL ASSEMBLEIA BAHIA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' Although neighbouring branches add the suffix, this file name has none. It is also
            ' the longest literal in the chain: 22 characters, giving a 33-character caption.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/CanalAssembleiaBahia.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANAL ASSEMBLEIA BAHIA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "CANAL DE SAO PAULO" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' The short middle word of the entry becomes all lower case in the file name, while
            ' the words around it keep a leading capital.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/CanaldeSaoPaulo.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANAL DE SAO PAULO : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "CANAL UNIVERSITARIO" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/CanalUniversitario.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANAL UNIVERSITARIO : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "CANCAO NOVA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/CancaoNova.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANCAO NOVA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "CPCE UNB TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' This file name keeps every letter in capitals and adds no suffix, despite sitting
            ' among branches that do add one.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/CPCEUNBTV.asx?attredirects=0&d=1"
            Me.Label2.Text = "CPCE UNB TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "DM TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/DMTVBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "DM TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "FAAP TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/FaapTVBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "FAAP TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "ISRAELITAS TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/IsraelitasTVBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "ISRAELITAS TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "JUST TV" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/JustTVBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "JUST TV : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "RBTV REDE BRASIL" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' This name ends with the entry's own last word rather than the suffix the branches
            ' around it use.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RBTVRedeBrasil.asx?attredirects=0&d=1"
            Me.Label2.Text = "RBTV REDE BRASIL : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "REDE SUPER" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RedeSuperBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "REDE SUPER : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "REDE VIDA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/RedeVidaBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "REDE VIDA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "SHOP TIME" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/ShopTimeBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "SHOP TIME : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV ALDEIA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVAldeiaBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV ALDEIA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV ANTARES" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVAntaresBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV ANTARES : : BRAZIL"
        End If
        ' This literal differs from several neighbours only by lacking a space after its first two
        ' letters. The space therefore matters to =, and an entry written with that space would
        ' fall into no branch.
        If ListBoxBRAZIL.SelectedItem = "TVAL" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVALBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TVAL : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV CAFE E REVISTA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' Both the single-letter word and the first letter of the last word turn lower case
            ' here, and no suffix is added.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCafeeRevista.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV CAFE E REVISTA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV CARAJAS" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCarajasBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV CARAJAS : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV CORREIO" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCorreioBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV CORREIO : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV CULTURA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCulturaBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV CULTURA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV ENERGIA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVEnergiaBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV ENERGIA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV ITAPOAN RECORD" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' This file name has no suffix, even though the branches on either side of it end with
            ' one.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVItapoanRecord.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV ITAPOAN RECORD : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV JUSTICA" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVJusticaBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV JUSTICA : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV MUNDO MAIOR" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVMundoMaiorBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV MUNDO MAIOR : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV POCOS" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVPocosBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV POCOS : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV SECULO 21" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVSeculo21Brazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV SECULO 21 : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV SENADO" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVSenadoBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV SENADO : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV ABCD" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVABCDBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV ABCD : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV COM RS" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' The two-letter words of the entry stay in capitals in the file name, then the suffix
            ' follows.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCOMRSBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV COM RS : : BRAZIL"
        End If
        If ListBoxBRAZIL.SelectedItem = "TV COM SC" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVCOMSCBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV COM SC : : BRAZIL"
        End If
        ' A three-letter entry with no space, caption 14 characters long. It matches only an exact
        ' selection, never the longer entry that starts with the same letters.
        If ListBoxBRAZIL.SelectedItem = "TVE" Then
            Me.Flash1.Movie = Chr(34)
            Call Me.wmp.BringToFront()
            Call Me.Button4.BringToFront()
            Call Me.Button16.BringToFront()
            Call Me.Label2.BringToFront()
            Call Me.TextBox1.BringToFront()
            Call Me.Button6.BringToFront()
            ' This is the last test. Once it is past, the method returns, so an unmatched
            ' selection keeps the previous URL playing and the previous caption in Label2.
            Me.wmp.URL = "https://tv-lists.example/extra/asx/TVEBrazil.asx?attredirects=0&d=1"
            Me.Label2.Text = "TVE : : BRAZIL"
        End If
    End Sub

End Class
