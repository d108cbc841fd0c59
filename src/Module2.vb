''' <summary>
''' Shared game state and routines for the medium board on Form3. The board is the Text of
''' Form3.Button1 to Button20. Each holds "1" to "19", or "" for the single blank, and the routines
''' here assume every value appears on exactly one button.
''' </summary>
Module Module2
    ''' <summary>
    ''' Moves left before the board reshuffles. It lives at module level, so it keeps its value
    ''' between calls. verificar2 takes one per call and misturar2 puts it back to 250. The code
    ''' here keeps it between 1 and 250 once verificar2 returns.
    ''' </summary>
    Public click As Integer = 250
    ''' <summary>
    ''' Moves the tile on b1 into b2 only when b2 is the blank. Otherwise nothing changes, so
    ''' calling it with a non-blank target has no effect. It does not check that the two buttons are
    ''' neighbours, so the caller decides which buttons may be paired. Only properties of the
    ''' buttons change, never the references passed in.
    ''' </summary>
    Public Sub confere2(ByRef b1 As Button, ByRef b2 As Button)
        ' An empty Text marks the blank. Any other text, such as "0" or a space, counts as a tile.
        If b2.Text = "" Then
            'inverter
            b2.Text = b1.Text
            ' Only Text changes here. The pictures stay as they were until modelo2 runs, so a move
            ' needs modelo2 afterwards to show on screen.
            b1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Repaints every tile from its Text. Number n gets resource _(21 - n): "1" gets _20, "10" gets
    ''' _11 and "19" gets _2. The blank gets _1. Each block sets a different button when values are
    ''' unique, so the order of the blocks does not matter.
    ''' </summary>
    Public Sub modelo2()
        ' Each ElseIf chain stops at the first button holding the value. With a duplicated value
        ' only the lowest-numbered button is repainted. A value found on no button changes no
        ' picture.
        If Form3.Button1.Text = "1" Then
            ' Button1 is tested first, so when tile 1 already sits on Button1 the other nineteen
            ' tests of this chain are skipped. Tile 1 maps to 21 - 1 = 20, the highest resource
            ' number a tile uses.
            Form3.Button1.BackgroundImage = My.Resources._20
        ElseIf Form3.Button2.Text = "1" Then
            ' Reached only when Button1 does not read "1". The test compares whole strings, so a
            ' button reading "10" to "19" does not match "1" here, even though its text starts
            ' with that digit.
            Form3.Button2.BackgroundImage = My.Resources._20
        ElseIf Form3.Button3.Text = "1" Then
            Form3.Button3.BackgroundImage = My.Resources._20
        ElseIf Form3.Button4.Text = "1" Then
            Form3.Button4.BackgroundImage = My.Resources._20
        ElseIf Form3.Button5.Text = "1" Then
            Form3.Button5.BackgroundImage = My.Resources._20
        ElseIf Form3.Button6.Text = "1" Then
            Form3.Button6.BackgroundImage = My.Resources._20
        ElseIf Form3.Button7.Text = "1" Then
            Form3.Button7.BackgroundImage = My.Resources._20
        ElseIf Form3.Button8.Text = "1" Then
            Form3.Button8.BackgroundImage = My.Resources._20
        ElseIf Form3.Button9.Text = "1" Then
            Form3.Button9.BackgroundImage = My.Resources._20
        ElseIf Form3.Button10.Text = "1" Then
            ' In the solved layout Button10 holds "10". This branch ignores it, because "10" and
            ' "1" are different strings, and the block for "10" paints that button instead.
            Form3.Button10.BackgroundImage = My.Resources._20
        ElseIf Form3.Button11.Text = "1" Then
            Form3.Button11.BackgroundImage = My.Resources._20
        ElseIf Form3.Button12.Text = "1" Then
            Form3.Button12.BackgroundImage = My.Resources._20
        ElseIf Form3.Button13.Text = "1" Then
            Form3.Button13.BackgroundImage = My.Resources._20
        ElseIf Form3.Button14.Text = "1" Then
            Form3.Button14.BackgroundImage = My.Resources._20
        ElseIf Form3.Button15.Text = "1" Then
            Form3.Button15.BackgroundImage = My.Resources._20
        ElseIf Form3.Button16.Text = "1" Then
            Form3.Button16.BackgroundImage = My.Resources._20
        ElseIf Form3.Button17.Text = "1" Then
            Form3.Button17.BackgroundImage = My.Resources._20
        ElseIf Form3.Button18.Text = "1" Then
            Form3.Button18.BackgroundImage = My.Resources._20
        ElseIf Form3.Button19.Text = "1" Then
            Form3.Button19.BackgroundImage = My.Resources._20
        ElseIf Form3.Button20.Text = "1" Then
            ' On a fresh deal Button20 is blank, so this branch is not taken right after
            ' misturar2. Tile 1 can only reach Button20 through moves.
            Form3.Button20.BackgroundImage = My.Resources._20
        End If
        ' Tile 2 maps to 21 - 2 = 19, so it gets _19. This If runs whatever the block for "1" did,
        ' because the blocks are separate statements and not one long chain. Every call therefore
        ' performs one search per value, twenty searches in all.
        If Form3.Button1.Text = "2" Then
            Form3.Button1.BackgroundImage = My.Resources._19
        ElseIf Form3.Button2.Text = "2" Then
            Form3.Button2.BackgroundImage = My.Resources._19
        ElseIf Form3.Button3.Text = "2" Then
            Form3.Button3.BackgroundImage = My.Resources._19
        ElseIf Form3.Button4.Text = "2" Then
            Form3.Button4.BackgroundImage = My.Resources._19
        ElseIf Form3.Button5.Text = "2" Then
            Form3.Button5.BackgroundImage = My.Resources._19
        ElseIf Form3.Button6.Text = "2" Then
            Form3.Button6.BackgroundImage = My.Resources._19
        ElseIf Form3.Button7.Text = "2" Then
            Form3.Button7.BackgroundImage = My.Resources._19
        ElseIf Form3.Button8.Text = "2" Then
            Form3.Button8.BackgroundImage = My.Resources._19
        ElseIf Form3.Button9.Text = "2" Then
            Form3.Button9.BackgroundImage = My.Resources._19
        ElseIf Form3.Button10.Text = "2" Then
            Form3.Button10.BackgroundImage = My.Resources._19
        ElseIf Form3.Button11.Text = "2" Then
            Form3.Button11.BackgroundImage = My.Resources._19
        ElseIf Form3.Button12.Text = "2" Then
            Form3.Button12.BackgroundImage = My.Resources._19
        ElseIf Form3.Button13.Text = "2" Then
            Form3.Button13.BackgroundImage = My.Resources._19
        ElseIf Form3.Button14.Text = "2" Then
            Form3.Button14.BackgroundImage = My.Resources._19
        ElseIf Form3.Button15.Text = "2" Then
            Form3.Button15.BackgroundImage = My.Resources._19
        ElseIf Form3.Button16.Text = "2" Then
            Form3.Button16.BackgroundImage = My.Resources._19
        ElseIf Form3.Button17.Text = "2" Then
            Form3.Button17.BackgroundImage = My.Resources._19
        ElseIf Form3.Button18.Text = "2" Then
            Form3.Button18.BackgroundImage = My.Resources._19
        ElseIf Form3.Button19.Text = "2" Then
            Form3.Button19.BackgroundImage = My.Resources._19
        ElseIf Form3.Button20.Text = "2" Then
            Form3.Button20.BackgroundImage = My.Resources._19
        End If
        ' Tile 3 gets _18 (21 - 3). With unique values each of the twenty blocks sets exactly one
        ' picture. One call therefore makes 20 assignments and at most 20 × 20 = 400 Text
        ' comparisons.
        If Form3.Button1.Text = "3" Then
            Form3.Button1.BackgroundImage = My.Resources._18
        ElseIf Form3.Button2.Text = "3" Then
            Form3.Button2.BackgroundImage = My.Resources._18
        ElseIf Form3.Button3.Text = "3" Then
            Form3.Button3.BackgroundImage = My.Resources._18
        ElseIf Form3.Button4.Text = "3" Then
            Form3.Button4.BackgroundImage = My.Resources._18
        ElseIf Form3.Button5.Text = "3" Then
            Form3.Button5.BackgroundImage = My.Resources._18
        ElseIf Form3.Button6.Text = "3" Then
            Form3.Button6.BackgroundImage = My.Resources._18
        ElseIf Form3.Button7.Text = "3" Then
            Form3.Button7.BackgroundImage = My.Resources._18
        ElseIf Form3.Button8.Text = "3" Then
            Form3.Button8.BackgroundImage = My.Resources._18
        ElseIf Form3.Button9.Text = "3" Then
            Form3.Button9.BackgroundImage = My.Resources._18
        ElseIf Form3.Button10.Text = "3" Then
            Form3.Button10.BackgroundImage = My.Resources._18
        ElseIf Form3.Button11.Text = "3" Then
            Form3.Button11.BackgroundImage = My.Resources._18
        ElseIf Form3.Button12.Text = "3" Then
            Form3.Button12.BackgroundImage = My.Resources._18
        ElseIf Form3.Button13.Text = "3" Then
            Form3.Button13.BackgroundImage = My.Resources._18
        ElseIf Form3.Button14.Text = "3" Then
            Form3.Button14.BackgroundImage = My.Resources._18
        ElseIf Form3.Button15.Text = "3" Then
            Form3.Button15.BackgroundImage = My.Resources._18
        ElseIf Form3.Button16.Text = "3" Then
            Form3.Button16.BackgroundImage = My.Resources._18
        ElseIf Form3.Button17.Text = "3" Then
            Form3.Button17.BackgroundImage = My.Resources._18
        ElseIf Form3.Button18.Text = "3" Then
            Form3.Button18.BackgroundImage = My.Resources._18
        ElseIf Form3.Button19.Text = "3" Then
            Form3.Button19.BackgroundImage = My.Resources._18
        ElseIf Form3.Button20.Text = "3" Then
            Form3.Button20.BackgroundImage = My.Resources._18
        End If
        ' Tile 4 gets _17. All buttons are repainted on every call, not just the two that a move
        ' changed. A button whose tile did not move is simply given the same resource again.
        If Form3.Button1.Text = "4" Then
            Form3.Button1.BackgroundImage = My.Resources._17
        ElseIf Form3.Button2.Text = "4" Then
            Form3.Button2.BackgroundImage = My.Resources._17
        ElseIf Form3.Button3.Text = "4" Then
            Form3.Button3.BackgroundImage = My.Resources._17
        ElseIf Form3.Button4.Text = "4" Then
            Form3.Button4.BackgroundImage = My.Resources._17
        ElseIf Form3.Button5.Text = "4" Then
            Form3.Button5.BackgroundImage = My.Resources._17
        ElseIf Form3.Button6.Text = "4" Then
            Form3.Button6.BackgroundImage = My.Resources._17
        ElseIf Form3.Button7.Text = "4" Then
            Form3.Button7.BackgroundImage = My.Resources._17
        ElseIf Form3.Button8.Text = "4" Then
            Form3.Button8.BackgroundImage = My.Resources._17
        ElseIf Form3.Button9.Text = "4" Then
            Form3.Button9.BackgroundImage = My.Resources._17
        ElseIf Form3.Button10.Text = "4" Then
            Form3.Button10.BackgroundImage = My.Resources._17
        ElseIf Form3.Button11.Text = "4" Then
            Form3.Button11.BackgroundImage = My.Resources._17
        ElseIf Form3.Button12.Text = "4" Then
            Form3.Button12.BackgroundImage = My.Resources._17
        ElseIf Form3.Button13.Text = "4" Then
            Form3.Button13.BackgroundImage = My.Resources._17
        ElseIf Form3.Button14.Text = "4" Then
            Form3.Button14.BackgroundImage = My.Resources._17
        ElseIf Form3.Button15.Text = "4" Then
            Form3.Button15.BackgroundImage = My.Resources._17
        ElseIf Form3.Button16.Text = "4" Then
            Form3.Button16.BackgroundImage = My.Resources._17
        ElseIf Form3.Button17.Text = "4" Then
            Form3.Button17.BackgroundImage = My.Resources._17
        ElseIf Form3.Button18.Text = "4" Then
            Form3.Button18.BackgroundImage = My.Resources._17
        ElseIf Form3.Button19.Text = "4" Then
            Form3.Button19.BackgroundImage = My.Resources._17
        ElseIf Form3.Button20.Text = "4" Then
            Form3.Button20.BackgroundImage = My.Resources._17
        End If
        ' Tile 5 gets _16. The search is by value rather than by position, so the block finds tile
        ' 5 wherever the deal or later moves have put it.
        If Form3.Button1.Text = "5" Then
            Form3.Button1.BackgroundImage = My.Resources._16
        ElseIf Form3.Button2.Text = "5" Then
            Form3.Button2.BackgroundImage = My.Resources._16
        ElseIf Form3.Button3.Text = "5" Then
            Form3.Button3.BackgroundImage = My.Resources._16
        ElseIf Form3.Button4.Text = "5" Then
            Form3.Button4.BackgroundImage = My.Resources._16
        ElseIf Form3.Button5.Text = "5" Then
            Form3.Button5.BackgroundImage = My.Resources._16
        ElseIf Form3.Button6.Text = "5" Then
            Form3.Button6.BackgroundImage = My.Resources._16
        ElseIf Form3.Button7.Text = "5" Then
            Form3.Button7.BackgroundImage = My.Resources._16
        ElseIf Form3.Button8.Text = "5" Then
            Form3.Button8.BackgroundImage = My.Resources._16
        ElseIf Form3.Button9.Text = "5" Then
            Form3.Button9.BackgroundImage = My.Resources._16
        ElseIf Form3.Button10.Text = "5" Then
            Form3.Button10.BackgroundImage = My.Resources._16
        ElseIf Form3.Button11.Text = "5" Then
            Form3.Button11.BackgroundImage = My.Resources._16
        ElseIf Form3.Button12.Text = "5" Then
            Form3.Button12.BackgroundImage = My.Resources._16
        ElseIf Form3.Button13.Text = "5" Then
            Form3.Button13.BackgroundImage = My.Resources._16
        ElseIf Form3.Button14.Text = "5" Then
            Form3.Button14.BackgroundImage = My.Resources._16
        ElseIf Form3.Button15.Text = "5" Then
            Form3.Button15.BackgroundImage = My.Resources._16
        ElseIf Form3.Button16.Text = "5" Then
            Form3.Button16.BackgroundImage = My.Resources._16
        ElseIf Form3.Button17.Text = "5" Then
            Form3.Button17.BackgroundImage = My.Resources._16
        ElseIf Form3.Button18.Text = "5" Then
            Form3.Button18.BackgroundImage = My.Resources._16
        ElseIf Form3.Button19.Text = "5" Then
            Form3.Button19.BackgroundImage = My.Resources._16
        ElseIf Form3.Button20.Text = "5" Then
            Form3.Button20.BackgroundImage = My.Resources._16
        End If
        ' Tile 6 gets _15. Only BackgroundImage is set and Text is left as it is, so the number
        ' stays the key that the next call and verificar2 read.
        If Form3.Button1.Text = "6" Then
            Form3.Button1.BackgroundImage = My.Resources._15
        ElseIf Form3.Button2.Text = "6" Then
            Form3.Button2.BackgroundImage = My.Resources._15
        ElseIf Form3.Button3.Text = "6" Then
            Form3.Button3.BackgroundImage = My.Resources._15
        ElseIf Form3.Button4.Text = "6" Then
            Form3.Button4.BackgroundImage = My.Resources._15
        ElseIf Form3.Button5.Text = "6" Then
            Form3.Button5.BackgroundImage = My.Resources._15
        ElseIf Form3.Button6.Text = "6" Then
            Form3.Button6.BackgroundImage = My.Resources._15
        ElseIf Form3.Button7.Text = "6" Then
            Form3.Button7.BackgroundImage = My.Resources._15
        ElseIf Form3.Button8.Text = "6" Then
            Form3.Button8.BackgroundImage = My.Resources._15
        ElseIf Form3.Button9.Text = "6" Then
            Form3.Button9.BackgroundImage = My.Resources._15
        ElseIf Form3.Button10.Text = "6" Then
            Form3.Button10.BackgroundImage = My.Resources._15
        ElseIf Form3.Button11.Text = "6" Then
            Form3.Button11.BackgroundImage = My.Resources._15
        ElseIf Form3.Button12.Text = "6" Then
            Form3.Button12.BackgroundImage = My.Resources._15
        ElseIf Form3.Button13.Text = "6" Then
            Form3.Button13.BackgroundImage = My.Resources._15
        ElseIf Form3.Button14.Text = "6" Then
            Form3.Button14.BackgroundImage = My.Resources._15
        ElseIf Form3.Button15.Text = "6" Then
            Form3.Button15.BackgroundImage = My.Resources._15
        ElseIf Form3.Button16.Text = "6" Then
            Form3.Button16.BackgroundImage = My.Resources._15
        ElseIf Form3.Button17.Text = "6" Then
            Form3.Button17.BackgroundImage = My.Resources._15
        ElseIf Form3.Button18.Text = "6" Then
            Form3.Button18.BackgroundImage = My.Resources._15
        ElseIf Form3.Button19.Text = "6" Then
            Form3.Button19.BackgroundImage = My.Resources._15
        ElseIf Form3.Button20.Text = "6" Then
            Form3.Button20.BackgroundImage = My.Resources._15
        End If
        ' Tile 7 gets _14. Enabled plays no part in these tests, so after a win a disabled button
        ' is still repainted from whatever its Text holds.
        If Form3.Button1.Text = "7" Then
            Form3.Button1.BackgroundImage = My.Resources._14
        ElseIf Form3.Button2.Text = "7" Then
            Form3.Button2.BackgroundImage = My.Resources._14
        ElseIf Form3.Button3.Text = "7" Then
            Form3.Button3.BackgroundImage = My.Resources._14
        ElseIf Form3.Button4.Text = "7" Then
            Form3.Button4.BackgroundImage = My.Resources._14
        ElseIf Form3.Button5.Text = "7" Then
            Form3.Button5.BackgroundImage = My.Resources._14
        ElseIf Form3.Button6.Text = "7" Then
            Form3.Button6.BackgroundImage = My.Resources._14
        ElseIf Form3.Button7.Text = "7" Then
            Form3.Button7.BackgroundImage = My.Resources._14
        ElseIf Form3.Button8.Text = "7" Then
            Form3.Button8.BackgroundImage = My.Resources._14
        ElseIf Form3.Button9.Text = "7" Then
            Form3.Button9.BackgroundImage = My.Resources._14
        ElseIf Form3.Button10.Text = "7" Then
            Form3.Button10.BackgroundImage = My.Resources._14
        ElseIf Form3.Button11.Text = "7" Then
            Form3.Button11.BackgroundImage = My.Resources._14
        ElseIf Form3.Button12.Text = "7" Then
            Form3.Button12.BackgroundImage = My.Resources._14
        ElseIf Form3.Button13.Text = "7" Then
            Form3.Button13.BackgroundImage = My.Resources._14
        ElseIf Form3.Button14.Text = "7" Then
            Form3.Button14.BackgroundImage = My.Resources._14
        ElseIf Form3.Button15.Text = "7" Then
            Form3.Button15.BackgroundImage = My.Resources._14
        ElseIf Form3.Button16.Text = "7" Then
            Form3.Button16.BackgroundImage = My.Resources._14
        ElseIf Form3.Button17.Text = "7" Then
            Form3.Button17.BackgroundImage = My.Resources._14
        ElseIf Form3.Button18.Text = "7" Then
            Form3.Button18.BackgroundImage = My.Resources._14
        ElseIf Form3.Button19.Text = "7" Then
            Form3.Button19.BackgroundImage = My.Resources._14
        ElseIf Form3.Button20.Text = "7" Then
            Form3.Button20.BackgroundImage = My.Resources._14
        End If
        ' Tile 8 gets _13. The tests follow button order, so the cost of finding tile 8 grows with
        ' the button it sits on: one test on Button1, twenty on Button20.
        If Form3.Button1.Text = "8" Then
            Form3.Button1.BackgroundImage = My.Resources._13
        ElseIf Form3.Button2.Text = "8" Then
            Form3.Button2.BackgroundImage = My.Resources._13
        ElseIf Form3.Button3.Text = "8" Then
            Form3.Button3.BackgroundImage = My.Resources._13
        ElseIf Form3.Button4.Text = "8" Then
            Form3.Button4.BackgroundImage = My.Resources._13
        ElseIf Form3.Button5.Text = "8" Then
            Form3.Button5.BackgroundImage = My.Resources._13
        ElseIf Form3.Button6.Text = "8" Then
            Form3.Button6.BackgroundImage = My.Resources._13
        ElseIf Form3.Button7.Text = "8" Then
            Form3.Button7.BackgroundImage = My.Resources._13
        ElseIf Form3.Button8.Text = "8" Then
            Form3.Button8.BackgroundImage = My.Resources._13
        ElseIf Form3.Button9.Text = "8" Then
            Form3.Button9.BackgroundImage = My.Resources._13
        ElseIf Form3.Button10.Text = "8" Then
            Form3.Button10.BackgroundImage = My.Resources._13
        ElseIf Form3.Button11.Text = "8" Then
            Form3.Button11.BackgroundImage = My.Resources._13
        ElseIf Form3.Button12.Text = "8" Then
            Form3.Button12.BackgroundImage = My.Resources._13
        ElseIf Form3.Button13.Text = "8" Then
            Form3.Button13.BackgroundImage = My.Resources._13
        ElseIf Form3.Button14.Text = "8" Then
            Form3.Button14.BackgroundImage = My.Resources._13
        ElseIf Form3.Button15.Text = "8" Then
            Form3.Button15.BackgroundImage = My.Resources._13
        ElseIf Form3.Button16.Text = "8" Then
            Form3.Button16.BackgroundImage = My.Resources._13
        ElseIf Form3.Button17.Text = "8" Then
            Form3.Button17.BackgroundImage = My.Resources._13
        ElseIf Form3.Button18.Text = "8" Then
            Form3.Button18.BackgroundImage = My.Resources._13
        ElseIf Form3.Button19.Text = "8" Then
            Form3.Button19.BackgroundImage = My.Resources._13
        ElseIf Form3.Button20.Text = "8" Then
            Form3.Button20.BackgroundImage = My.Resources._13
        End If
        ' Tile 9 gets _12. It is the last single-digit tile; from the next block on, the literals
        ' have two characters.
        If Form3.Button1.Text = "9" Then
            Form3.Button1.BackgroundImage = My.Resources._12
        ElseIf Form3.Button2.Text = "9" Then
            Form3.Button2.BackgroundImage = My.Resources._12
        ElseIf Form3.Button3.Text = "9" Then
            Form3.Button3.BackgroundImage = My.Resources._12
        ElseIf Form3.Button4.Text = "9" Then
            Form3.Button4.BackgroundImage = My.Resources._12
        ElseIf Form3.Button5.Text = "9" Then
            Form3.Button5.BackgroundImage = My.Resources._12
        ElseIf Form3.Button6.Text = "9" Then
            Form3.Button6.BackgroundImage = My.Resources._12
        ElseIf Form3.Button7.Text = "9" Then
            Form3.Button7.BackgroundImage = My.Resources._12
        ElseIf Form3.Button8.Text = "9" Then
            Form3.Button8.BackgroundImage = My.Resources._12
        ElseIf Form3.Button9.Text = "9" Then
            Form3.Button9.BackgroundImage = My.Resources._12
        ElseIf Form3.Button10.Text = "9" Then
            Form3.Button10.BackgroundImage = My.Resources._12
        ElseIf Form3.Button11.Text = "9" Then
            Form3.Button11.BackgroundImage = My.Resources._12
        ElseIf Form3.Button12.Text = "9" Then
            Form3.Button12.BackgroundImage = My.Resources._12
        ElseIf Form3.Button13.Text = "9" Then
            Form3.Button13.BackgroundImage = My.Resources._12
        ElseIf Form3.Button14.Text = "9" Then
            Form3.Button14.BackgroundImage = My.Resources._12
        ElseIf Form3.Button15.Text = "9" Then
            Form3.Button15.BackgroundImage = My.Resources._12
        ElseIf Form3.Button16.Text = "9" Then
            Form3.Button16.BackgroundImage = My.Resources._12
        ElseIf Form3.Button17.Text = "9" Then
            Form3.Button17.BackgroundImage = My.Resources._12
        ElseIf Form3.Button18.Text = "9" Then
            Form3.Button18.BackgroundImage = My.Resources._12
        ElseIf Form3.Button19.Text = "9" Then
            Form3.Button19.BackgroundImage = My.Resources._12
        ElseIf Form3.Button20.Text = "9" Then
            Form3.Button20.BackgroundImage = My.Resources._12
        End If
        ' Tile 10 gets _11. Equality needs both characters to match, so "10" is not confused with
        ' "1" or with "0".
        If Form3.Button1.Text = "10" Then
            Form3.Button1.BackgroundImage = My.Resources._11
        ElseIf Form3.Button2.Text = "10" Then
            Form3.Button2.BackgroundImage = My.Resources._11
        ElseIf Form3.Button3.Text = "10" Then
            Form3.Button3.BackgroundImage = My.Resources._11
        ElseIf Form3.Button4.Text = "10" Then
            Form3.Button4.BackgroundImage = My.Resources._11
        ElseIf Form3.Button5.Text = "10" Then
            Form3.Button5.BackgroundImage = My.Resources._11
        ElseIf Form3.Button6.Text = "10" Then
            Form3.Button6.BackgroundImage = My.Resources._11
        ElseIf Form3.Button7.Text = "10" Then
            Form3.Button7.BackgroundImage = My.Resources._11
        ElseIf Form3.Button8.Text = "10" Then
            Form3.Button8.BackgroundImage = My.Resources._11
        ElseIf Form3.Button9.Text = "10" Then
            Form3.Button9.BackgroundImage = My.Resources._11
        ElseIf Form3.Button10.Text = "10" Then
            Form3.Button10.BackgroundImage = My.Resources._11
        ElseIf Form3.Button11.Text = "10" Then
            Form3.Button11.BackgroundImage = My.Resources._11
        ElseIf Form3.Button12.Text = "10" Then
            Form3.Button12.BackgroundImage = My.Resources._11
        ElseIf Form3.Button13.Text = "10" Then
            Form3.Button13.BackgroundImage = My.Resources._11
        ElseIf Form3.Button14.Text = "10" Then
            Form3.Button14.BackgroundImage = My.Resources._11
        ElseIf Form3.Button15.Text = "10" Then
            Form3.Button15.BackgroundImage = My.Resources._11
        ElseIf Form3.Button16.Text = "10" Then
            Form3.Button16.BackgroundImage = My.Resources._11
        ElseIf Form3.Button17.Text = "10" Then
            Form3.Button17.BackgroundImage = My.Resources._11
        ElseIf Form3.Button18.Text = "10" Then
            Form3.Button18.BackgroundImage = My.Resources._11
        ElseIf Form3.Button19.Text = "10" Then
            Form3.Button19.BackgroundImage = My.Resources._11
        ElseIf Form3.Button20.Text = "10" Then
            Form3.Button20.BackgroundImage = My.Resources._11
        End If
        ' Tile 11 gets _10. Resource numbers fall as tile numbers rise, so in every block the tile
        ' number plus the resource number is 21. Here that is 11 + 10 = 21.
        If Form3.Button1.Text = "11" Then
            Form3.Button1.BackgroundImage = My.Resources._10
        ElseIf Form3.Button2.Text = "11" Then
            Form3.Button2.BackgroundImage = My.Resources._10
        ElseIf Form3.Button3.Text = "11" Then
            Form3.Button3.BackgroundImage = My.Resources._10
        ElseIf Form3.Button4.Text = "11" Then
            Form3.Button4.BackgroundImage = My.Resources._10
        ElseIf Form3.Button5.Text = "11" Then
            Form3.Button5.BackgroundImage = My.Resources._10
        ElseIf Form3.Button6.Text = "11" Then
            Form3.Button6.BackgroundImage = My.Resources._10
        ElseIf Form3.Button7.Text = "11" Then
            Form3.Button7.BackgroundImage = My.Resources._10
        ElseIf Form3.Button8.Text = "11" Then
            Form3.Button8.BackgroundImage = My.Resources._10
        ElseIf Form3.Button9.Text = "11" Then
            Form3.Button9.BackgroundImage = My.Resources._10
        ElseIf Form3.Button10.Text = "11" Then
            Form3.Button10.BackgroundImage = My.Resources._10
        ElseIf Form3.Button11.Text = "11" Then
            Form3.Button11.BackgroundImage = My.Resources._10
        ElseIf Form3.Button12.Text = "11" Then
            Form3.Button12.BackgroundImage = My.Resources._10
        ElseIf Form3.Button13.Text = "11" Then
            Form3.Button13.BackgroundImage = My.Resources._10
        ElseIf Form3.Button14.Text = "11" Then
            Form3.Button14.BackgroundImage = My.Resources._10
        ElseIf Form3.Button15.Text = "11" Then
            Form3.Button15.BackgroundImage = My.Resources._10
        ElseIf Form3.Button16.Text = "11" Then
            Form3.Button16.BackgroundImage = My.Resources._10
        ElseIf Form3.Button17.Text = "11" Then
            Form3.Button17.BackgroundImage = My.Resources._10
        ElseIf Form3.Button18.Text = "11" Then
            Form3.Button18.BackgroundImage = My.Resources._10
        ElseIf Form3.Button19.Text = "11" Then
            Form3.Button19.BackgroundImage = My.Resources._10
        ElseIf Form3.Button20.Text = "11" Then
            Form3.Button20.BackgroundImage = My.Resources._10
        End If
        ' Tile 12 gets _9. When tile 12 sits on Button12, its solved place, the match comes after
        ' eleven failed tests.
        If Form3.Button1.Text = "12" Then
            Form3.Button1.BackgroundImage = My.Resources._9
        ElseIf Form3.Button2.Text = "12" Then
            Form3.Button2.BackgroundImage = My.Resources._9
        ElseIf Form3.Button3.Text = "12" Then
            Form3.Button3.BackgroundImage = My.Resources._9
        ElseIf Form3.Button4.Text = "12" Then
            Form3.Button4.BackgroundImage = My.Resources._9
        ElseIf Form3.Button5.Text = "12" Then
            Form3.Button5.BackgroundImage = My.Resources._9
        ElseIf Form3.Button6.Text = "12" Then
            Form3.Button6.BackgroundImage = My.Resources._9
        ElseIf Form3.Button7.Text = "12" Then
            Form3.Button7.BackgroundImage = My.Resources._9
        ElseIf Form3.Button8.Text = "12" Then
            Form3.Button8.BackgroundImage = My.Resources._9
        ElseIf Form3.Button9.Text = "12" Then
            Form3.Button9.BackgroundImage = My.Resources._9
        ElseIf Form3.Button10.Text = "12" Then
            Form3.Button10.BackgroundImage = My.Resources._9
        ElseIf Form3.Button11.Text = "12" Then
            Form3.Button11.BackgroundImage = My.Resources._9
        ElseIf Form3.Button12.Text = "12" Then
            Form3.Button12.BackgroundImage = My.Resources._9
        ElseIf Form3.Button13.Text = "12" Then
            Form3.Button13.BackgroundImage = My.Resources._9
        ElseIf Form3.Button14.Text = "12" Then
            Form3.Button14.BackgroundImage = My.Resources._9
        ElseIf Form3.Button15.Text = "12" Then
            Form3.Button15.BackgroundImage = My.Resources._9
        ElseIf Form3.Button16.Text = "12" Then
            Form3.Button16.BackgroundImage = My.Resources._9
        ElseIf Form3.Button17.Text = "12" Then
            Form3.Button17.BackgroundImage = My.Resources._9
        ElseIf Form3.Button18.Text = "12" Then
            Form3.Button18.BackgroundImage = My.Resources._9
        ElseIf Form3.Button19.Text = "12" Then
            Form3.Button19.BackgroundImage = My.Resources._9
        ElseIf Form3.Button20.Text = "12" Then
            Form3.Button20.BackgroundImage = My.Resources._9
        End If
        ' Tile 13 gets _8. My.Resources exposes each image as a typed property, so a resource name
        ' missing from the project stops the code from compiling rather than failing here at run
        ' time.
        If Form3.Button1.Text = "13" Then
            Form3.Button1.BackgroundImage = My.Resources._8
        ElseIf Form3.Button2.Text = "13" Then
            Form3.Button2.BackgroundImage = My.Resources._8
        ElseIf Form3.Button3.Text = "13" Then
            Form3.Button3.BackgroundImage = My.Resources._8
        ElseIf Form3.Button4.Text = "13" Then
            Form3.Button4.BackgroundImage = My.Resources._8
        ElseIf Form3.Button5.Text = "13" Then
            Form3.Button5.BackgroundImage = My.Resources._8
        ElseIf Form3.Button6.Text = "13" Then
            Form3.Button6.BackgroundImage = My.Resources._8
        ElseIf Form3.Button7.Text = "13" Then
            Form3.Button7.BackgroundImage = My.Resources._8
        ElseIf Form3.Button8.Text = "13" Then
            Form3.Button8.BackgroundImage = My.Resources._8
        ElseIf Form3.Button9.Text = "13" Then
            Form3.Button9.BackgroundImage = My.Resources._8
        ElseIf Form3.Button10.Text = "13" Then
            Form3.Button10.BackgroundImage = My.Resources._8
        ElseIf Form3.Button11.Text = "13" Then
            Form3.Button11.BackgroundImage = My.Resources._8
        ElseIf Form3.Button12.Text = "13" Then
            Form3.Button12.BackgroundImage = My.Resources._8
        ElseIf Form3.Button13.Text = "13" Then
            Form3.Button13.BackgroundImage = My.Resources._8
        ElseIf Form3.Button14.Text = "13" Then
            Form3.Button14.BackgroundImage = My.Resources._8
        ElseIf Form3.Button15.Text = "13" Then
            Form3.Button15.BackgroundImage = My.Resources._8
        ElseIf Form3.Button16.Text = "13" Then
            Form3.Button16.BackgroundImage = My.Resources._8
        ElseIf Form3.Button17.Text = "13" Then
            Form3.Button17.BackgroundImage = My.Resources._8
        ElseIf Form3.Button18.Text = "13" Then
            Form3.Button18.BackgroundImage = My.Resources._8
        ElseIf Form3.Button19.Text = "13" Then
            Form3.Button19.BackgroundImage = My.Resources._8
        ElseIf Form3.Button20.Text = "13" Then
            Form3.Button20.BackgroundImage = My.Resources._8
        End If
        ' Tile 14 gets _7. In the solved order it sits on Button14 and is matched on the
        ' fourteenth test.
        If Form3.Button1.Text = "14" Then
            Form3.Button1.BackgroundImage = My.Resources._7
        ElseIf Form3.Button2.Text = "14" Then
            Form3.Button2.BackgroundImage = My.Resources._7
        ElseIf Form3.Button3.Text = "14" Then
            Form3.Button3.BackgroundImage = My.Resources._7
        ElseIf Form3.Button4.Text = "14" Then
            Form3.Button4.BackgroundImage = My.Resources._7
        ElseIf Form3.Button5.Text = "14" Then
            Form3.Button5.BackgroundImage = My.Resources._7
        ElseIf Form3.Button6.Text = "14" Then
            Form3.Button6.BackgroundImage = My.Resources._7
        ElseIf Form3.Button7.Text = "14" Then
            Form3.Button7.BackgroundImage = My.Resources._7
        ElseIf Form3.Button8.Text = "14" Then
            Form3.Button8.BackgroundImage = My.Resources._7
        ElseIf Form3.Button9.Text = "14" Then
            Form3.Button9.BackgroundImage = My.Resources._7
        ElseIf Form3.Button10.Text = "14" Then
            Form3.Button10.BackgroundImage = My.Resources._7
        ElseIf Form3.Button11.Text = "14" Then
            Form3.Button11.BackgroundImage = My.Resources._7
        ElseIf Form3.Button12.Text = "14" Then
            Form3.Button12.BackgroundImage = My.Resources._7
        ElseIf Form3.Button13.Text = "14" Then
            Form3.Button13.BackgroundImage = My.Resources._7
        ElseIf Form3.Button14.Text = "14" Then
            Form3.Button14.BackgroundImage = My.Resources._7
        ElseIf Form3.Button15.Text = "14" Then
            Form3.Button15.BackgroundImage = My.Resources._7
        ElseIf Form3.Button16.Text = "14" Then
            Form3.Button16.BackgroundImage = My.Resources._7
        ElseIf Form3.Button17.Text = "14" Then
            Form3.Button17.BackgroundImage = My.Resources._7
        ElseIf Form3.Button18.Text = "14" Then
            Form3.Button18.BackgroundImage = My.Resources._7
        ElseIf Form3.Button19.Text = "14" Then
            Form3.Button19.BackgroundImage = My.Resources._7
        ElseIf Form3.Button20.Text = "14" Then
            Form3.Button20.BackgroundImage = My.Resources._7
        End If
        ' Tile 15 gets _6. The blocks only read Text and never change it, so running modelo2 twice
        ' in a row gives the same pictures as running it once.
        If Form3.Button1.Text = "15" Then
            Form3.Button1.BackgroundImage = My.Resources._6
        ElseIf Form3.Button2.Text = "15" Then
            Form3.Button2.BackgroundImage = My.Resources._6
        ElseIf Form3.Button3.Text = "15" Then
            Form3.Button3.BackgroundImage = My.Resources._6
        ElseIf Form3.Button4.Text = "15" Then
            Form3.Button4.BackgroundImage = My.Resources._6
        ElseIf Form3.Button5.Text = "15" Then
            Form3.Button5.BackgroundImage = My.Resources._6
        ElseIf Form3.Button6.Text = "15" Then
            Form3.Button6.BackgroundImage = My.Resources._6
        ElseIf Form3.Button7.Text = "15" Then
            Form3.Button7.BackgroundImage = My.Resources._6
        ElseIf Form3.Button8.Text = "15" Then
            Form3.Button8.BackgroundImage = My.Resources._6
        ElseIf Form3.Button9.Text = "15" Then
            Form3.Button9.BackgroundImage = My.Resources._6
        ElseIf Form3.Button10.Text = "15" Then
            Form3.Button10.BackgroundImage = My.Resources._6
        ElseIf Form3.Button11.Text = "15" Then
            Form3.Button11.BackgroundImage = My.Resources._6
        ElseIf Form3.Button12.Text = "15" Then
            Form3.Button12.BackgroundImage = My.Resources._6
        ElseIf Form3.Button13.Text = "15" Then
            Form3.Button13.BackgroundImage = My.Resources._6
        ElseIf Form3.Button14.Text = "15" Then
            Form3.Button14.BackgroundImage = My.Resources._6
        ElseIf Form3.Button15.Text = "15" Then
            Form3.Button15.BackgroundImage = My.Resources._6
        ElseIf Form3.Button16.Text = "15" Then
            Form3.Button16.BackgroundImage = My.Resources._6
        ElseIf Form3.Button17.Text = "15" Then
            Form3.Button17.BackgroundImage = My.Resources._6
        ElseIf Form3.Button18.Text = "15" Then
            Form3.Button18.BackgroundImage = My.Resources._6
        ElseIf Form3.Button19.Text = "15" Then
            Form3.Button19.BackgroundImage = My.Resources._6
        ElseIf Form3.Button20.Text = "15" Then
            Form3.Button20.BackgroundImage = My.Resources._6
        End If
        ' Tile 16 gets _5 (21 - 16).
        If Form3.Button1.Text = "16" Then
            Form3.Button1.BackgroundImage = My.Resources._5
        ElseIf Form3.Button2.Text = "16" Then
            Form3.Button2.BackgroundImage = My.Resources._5
        ElseIf Form3.Button3.Text = "16" Then
            Form3.Button3.BackgroundImage = My.Resources._5
        ElseIf Form3.Button4.Text = "16" Then
            Form3.Button4.BackgroundImage = My.Resources._5
        ElseIf Form3.Button5.Text = "16" Then
            Form3.Button5.BackgroundImage = My.Resources._5
        ElseIf Form3.Button6.Text = "16" Then
            Form3.Button6.BackgroundImage = My.Resources._5
        ElseIf Form3.Button7.Text = "16" Then
            Form3.Button7.BackgroundImage = My.Resources._5
        ElseIf Form3.Button8.Text = "16" Then
            Form3.Button8.BackgroundImage = My.Resources._5
        ElseIf Form3.Button9.Text = "16" Then
            Form3.Button9.BackgroundImage = My.Resources._5
        ElseIf Form3.Button10.Text = "16" Then
            Form3.Button10.BackgroundImage = My.Resources._5
        ElseIf Form3.Button11.Text = "16" Then
            Form3.Button11.BackgroundImage = My.Resources._5
        ElseIf Form3.Button12.Text = "16" Then
            Form3.Button12.BackgroundImage = My.Resources._5
        ElseIf Form3.Button13.Text = "16" Then
            Form3.Button13.BackgroundImage = My.Resources._5
        ElseIf Form3.Button14.Text = "16" Then
            Form3.Button14.BackgroundImage = My.Resources._5
        ElseIf Form3.Button15.Text = "16" Then
            Form3.Button15.BackgroundImage = My.Resources._5
        ElseIf Form3.Button16.Text = "16" Then
            Form3.Button16.BackgroundImage = My.Resources._5
        ElseIf Form3.Button17.Text = "16" Then
            Form3.Button17.BackgroundImage = My.Resources._5
        ElseIf Form3.Button18.Text = "16" Then
            Form3.Button18.BackgroundImage = My.Resources._5
        ElseIf Form3.Button19.Text = "16" Then
            Form3.Button19.BackgroundImage = My.Resources._5
        ElseIf Form3.Button20.Text = "16" Then
            Form3.Button20.BackgroundImage = My.Resources._5
        End If
        ' Tile 17 gets _4. Like every block, this one stops at its first match, so no later button
        ' is visited once one reads "17".
        If Form3.Button1.Text = "17" Then
            Form3.Button1.BackgroundImage = My.Resources._4
        ElseIf Form3.Button2.Text = "17" Then
            Form3.Button2.BackgroundImage = My.Resources._4
        ElseIf Form3.Button3.Text = "17" Then
            Form3.Button3.BackgroundImage = My.Resources._4
        ElseIf Form3.Button4.Text = "17" Then
            Form3.Button4.BackgroundImage = My.Resources._4
        ElseIf Form3.Button5.Text = "17" Then
            Form3.Button5.BackgroundImage = My.Resources._4
        ElseIf Form3.Button6.Text = "17" Then
            Form3.Button6.BackgroundImage = My.Resources._4
        ElseIf Form3.Button7.Text = "17" Then
            Form3.Button7.BackgroundImage = My.Resources._4
        ElseIf Form3.Button8.Text = "17" Then
            Form3.Button8.BackgroundImage = My.Resources._4
        ElseIf Form3.Button9.Text = "17" Then
            Form3.Button9.BackgroundImage = My.Resources._4
        ElseIf Form3.Button10.Text = "17" Then
            Form3.Button10.BackgroundImage = My.Resources._4
        ElseIf Form3.Button11.Text = "17" Then
            Form3.Button11.BackgroundImage = My.Resources._4
        ElseIf Form3.Button12.Text = "17" Then
            Form3.Button12.BackgroundImage = My.Resources._4
        ElseIf Form3.Button13.Text = "17" Then
            Form3.Button13.BackgroundImage = My.Resources._4
        ElseIf Form3.Button14.Text = "17" Then
            Form3.Button14.BackgroundImage = My.Resources._4
        ElseIf Form3.Button15.Text = "17" Then
            Form3.Button15.BackgroundImage = My.Resources._4
        ElseIf Form3.Button16.Text = "17" Then
            Form3.Button16.BackgroundImage = My.Resources._4
        ElseIf Form3.Button17.Text = "17" Then
            Form3.Button17.BackgroundImage = My.Resources._4
        ElseIf Form3.Button18.Text = "17" Then
            Form3.Button18.BackgroundImage = My.Resources._4
        ElseIf Form3.Button19.Text = "17" Then
            Form3.Button19.BackgroundImage = My.Resources._4
        ElseIf Form3.Button20.Text = "17" Then
            Form3.Button20.BackgroundImage = My.Resources._4
        End If
        ' Tile 18 gets _3 (21 - 18).
        If Form3.Button1.Text = "18" Then
            Form3.Button1.BackgroundImage = My.Resources._3
        ElseIf Form3.Button2.Text = "18" Then
            Form3.Button2.BackgroundImage = My.Resources._3
        ElseIf Form3.Button3.Text = "18" Then
            Form3.Button3.BackgroundImage = My.Resources._3
        ElseIf Form3.Button4.Text = "18" Then
            Form3.Button4.BackgroundImage = My.Resources._3
        ElseIf Form3.Button5.Text = "18" Then
            Form3.Button5.BackgroundImage = My.Resources._3
        ElseIf Form3.Button6.Text = "18" Then
            Form3.Button6.BackgroundImage = My.Resources._3
        ElseIf Form3.Button7.Text = "18" Then
            Form3.Button7.BackgroundImage = My.Resources._3
        ElseIf Form3.Button8.Text = "18" Then
            Form3.Button8.BackgroundImage = My.Resources._3
        ElseIf Form3.Button9.Text = "18" Then
            Form3.Button9.BackgroundImage = My.Resources._3
        ElseIf Form3.Button10.Text = "18" Then
            Form3.Button10.BackgroundImage = My.Resources._3
        ElseIf Form3.Button11.Text = "18" Then
            Form3.Button11.BackgroundImage = My.Resources._3
        ElseIf Form3.Button12.Text = "18" Then
            Form3.Button12.BackgroundImage = My.Resources._3
        ElseIf Form3.Button13.Text = "18" Then
            Form3.Button13.BackgroundImage = My.Resources._3
        ElseIf Form3.Button14.Text = "18" Then
            Form3.Button14.BackgroundImage = My.Resources._3
        ElseIf Form3.Button15.Text = "18" Then
            Form3.Button15.BackgroundImage = My.Resources._3
        ElseIf Form3.Button16.Text = "18" Then
            Form3.Button16.BackgroundImage = My.Resources._3
        ElseIf Form3.Button17.Text = "18" Then
            Form3.Button17.BackgroundImage = My.Resources._3
        ElseIf Form3.Button18.Text = "18" Then
            Form3.Button18.BackgroundImage = My.Resources._3
        ElseIf Form3.Button19.Text = "18" Then
            Form3.Button19.BackgroundImage = My.Resources._3
        ElseIf Form3.Button20.Text = "18" Then
            Form3.Button20.BackgroundImage = My.Resources._3
        End If
        ' Tile 19 gets _2, the lowest resource number a tile uses, which leaves _1 for the blank.
        If Form3.Button1.Text = "19" Then
            Form3.Button1.BackgroundImage = My.Resources._2
        ElseIf Form3.Button2.Text = "19" Then
            Form3.Button2.BackgroundImage = My.Resources._2
        ElseIf Form3.Button3.Text = "19" Then
            Form3.Button3.BackgroundImage = My.Resources._2
        ElseIf Form3.Button4.Text = "19" Then
            Form3.Button4.BackgroundImage = My.Resources._2
        ElseIf Form3.Button5.Text = "19" Then
            Form3.Button5.BackgroundImage = My.Resources._2
        ElseIf Form3.Button6.Text = "19" Then
            Form3.Button6.BackgroundImage = My.Resources._2
        ElseIf Form3.Button7.Text = "19" Then
            Form3.Button7.BackgroundImage = My.Resources._2
        ElseIf Form3.Button8.Text = "19" Then
            Form3.Button8.BackgroundImage = My.Resources._2
        ElseIf Form3.Button9.Text = "19" Then
            Form3.Button9.BackgroundImage = My.Resources._2
        ElseIf Form3.Button10.Text = "19" Then
            Form3.Button10.BackgroundImage = My.Resources._2
        ElseIf Form3.Button11.Text = "19" Then
            Form3.Button11.BackgroundImage = My.Resources._2
        ElseIf Form3.Button12.Text = "19" Then
            Form3.Button12.BackgroundImage = My.Resources._2
        ElseIf Form3.Button13.Text = "19" Then
            Form3.Button13.BackgroundImage = My.Resources._2
        ElseIf Form3.Button14.Text = "19" Then
            Form3.Button14.BackgroundImage = My.Resources._2
        ElseIf Form3.Button15.Text = "19" Then
            Form3.Button15.BackgroundImage = My.Resources._2
        ElseIf Form3.Button16.Text = "19" Then
            Form3.Button16.BackgroundImage = My.Resources._2
        ElseIf Form3.Button17.Text = "19" Then
            Form3.Button17.BackgroundImage = My.Resources._2
        ElseIf Form3.Button18.Text = "19" Then
            Form3.Button18.BackgroundImage = My.Resources._2
        ElseIf Form3.Button19.Text = "19" Then
            Form3.Button19.BackgroundImage = My.Resources._2
        ElseIf Form3.Button20.Text = "19" Then
            Form3.Button20.BackgroundImage = My.Resources._2
        End If
        ' The blank is matched by empty Text. After a move, the button that held the blank now
        ' holds a number and is repainted by that number's block, while the button the tile left
        ' is repainted here.
        If Form3.Button1.Text = "" Then
            ' Button1 is blank only after moves have carried the blank there. A fresh deal puts
            ' the blank on Button20, which is the last test of this chain.
            Form3.Button1.BackgroundImage = My.Resources._1
        ElseIf Form3.Button2.Text = "" Then
            Form3.Button2.BackgroundImage = My.Resources._1
        ElseIf Form3.Button3.Text = "" Then
            Form3.Button3.BackgroundImage = My.Resources._1
        ElseIf Form3.Button4.Text = "" Then
            Form3.Button4.BackgroundImage = My.Resources._1
        ElseIf Form3.Button5.Text = "" Then
            Form3.Button5.BackgroundImage = My.Resources._1
        ElseIf Form3.Button6.Text = "" Then
            Form3.Button6.BackgroundImage = My.Resources._1
        ElseIf Form3.Button7.Text = "" Then
            Form3.Button7.BackgroundImage = My.Resources._1
        ElseIf Form3.Button8.Text = "" Then
            Form3.Button8.BackgroundImage = My.Resources._1
        ElseIf Form3.Button9.Text = "" Then
            Form3.Button9.BackgroundImage = My.Resources._1
        ElseIf Form3.Button10.Text = "" Then
            Form3.Button10.BackgroundImage = My.Resources._1
        ElseIf Form3.Button11.Text = "" Then
            Form3.Button11.BackgroundImage = My.Resources._1
        ElseIf Form3.Button12.Text = "" Then
            Form3.Button12.BackgroundImage = My.Resources._1
        ElseIf Form3.Button13.Text = "" Then
            Form3.Button13.BackgroundImage = My.Resources._1
        ElseIf Form3.Button14.Text = "" Then
            Form3.Button14.BackgroundImage = My.Resources._1
        ElseIf Form3.Button15.Text = "" Then
            Form3.Button15.BackgroundImage = My.Resources._1
        ElseIf Form3.Button16.Text = "" Then
            Form3.Button16.BackgroundImage = My.Resources._1
        ElseIf Form3.Button17.Text = "" Then
            Form3.Button17.BackgroundImage = My.Resources._1
        ElseIf Form3.Button18.Text = "" Then
            Form3.Button18.BackgroundImage = My.Resources._1
        ElseIf Form3.Button19.Text = "" Then
            Form3.Button19.BackgroundImage = My.Resources._1
        ElseIf Form3.Button20.Text = "" Then
            ' On a fresh deal this is the branch taken, after nineteen failed tests. If the blank
            ' is treated as number 20, _1 fits the same rule as the tiles: 21 - 20 = 1.
            Form3.Button20.BackgroundImage = My.Resources._1
        End If
    End Sub

    ''' <summary>
    ''' Checks for the solved order, then spends one move and reshuffles when none are left.
    ''' </summary>
    Public Sub verificar2()
        ' Solved means Button1 to Button19 read "1" to "19" in order and Button20 is blank. And
        ' evaluates all twenty comparisons, but they have no side effects, so the result is the
        ' same as with AndAlso. The comparison is on strings, so "01" or " 1" would not match.
        If Form3.Button1.Text = "1" And Form3.Button2.Text = "2" And Form3.Button3.Text = "3" And Form3.Button4.Text = "4" And Form3.Button5.Text = "5" And Form3.Button6.Text = "6" And Form3.Button7.Text = "7" And Form3.Button8.Text = "8" And Form3.Button9.Text = "9" And Form3.Button10.Text = "10" And Form3.Button11.Text = "11" And Form3.Button12.Text = "12" And Form3.Button13.Text = "13" And Form3.Button14.Text = "14" And Form3.Button15.Text = "15" And Form3.Button16.Text = "16" And Form3.Button17.Text = "17" And Form3.Button18.Text = "18" And Form3.Button19.Text = "19" And Form3.Button20.Text = "" Then
            ' MessageBox.Show blocks until the player closes it, so the tiles are disabled only
            ' after that.
            MessageBox.Show("Parabéns, você ganhou!", "Dificuldade: Média", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Disabling every tile ends play on the solved board. In this module only misturar2
            ' enables them again.
            Form3.Button1.Enabled = False
            ' Each button is disabled in its own statement. A disabled Button raises no Click
            ' event, so once this block ends the board accepts no more moves from the mouse.
            Form3.Button2.Enabled = False
            Form3.Button3.Enabled = False
            Form3.Button4.Enabled = False
            Form3.Button5.Enabled = False
            Form3.Button6.Enabled = False
            Form3.Button7.Enabled = False
            Form3.Button8.Enabled = False
            Form3.Button9.Enabled = False
            Form3.Button10.Enabled = False
            Form3.Button11.Enabled = False
            Form3.Button12.Enabled = False
            Form3.Button13.Enabled = False
            Form3.Button14.Enabled = False
            Form3.Button15.Enabled = False
            Form3.Button16.Enabled = False
            Form3.Button17.Enabled = False
            Form3.Button18.Enabled = False
            Form3.Button19.Enabled = False
            ' Button20 holds the blank on a solved board, and it is disabled as well, so clicking
            ' the empty cell also does nothing.
            Form3.Button20.Enabled = False
            ' Offsets the decrement below, so a winning call leaves click unchanged: 100 before,
            ' 101 here, 100 after. A win on the last move (click = 1) therefore leaves 1 and never
            ' reaches 0, so the solved board is not reshuffled away. This must stay ahead of the
            ' decrement.
            click += 1
        End If

        ' Every call to verificar2 spends one move.
        click -= 1
        ' Shows the count after this move. At 0 the text is replaced below.
        Form3.Label1.Text = "Cliques = " & click
        ' The test is = 0, so it relies on click never skipping past 0. That holds here because it
        ' changes by one per call and a win leaves it unchanged.
        If click = 0 Then
            ' Reached on the 250th counted move without a win. The first call takes click from 250
            ' to 249, and the 250th takes it from 1 to 0. The new deal replaces the board in
            ' place, and the counter starts over.
            misturar2()
            ' misturar2 has already set the label and the counter to 250. These lines keep the
            ' same values.
            Form3.Label1.Text = "Cliques = 250"
            ' With click left at 250, the next call brings it to 249 and the label shows "Cliques
            ' = 249".
            click = 250
        End If
    End Sub
    ''' <summary>
    ''' Makes a dealt order even: slots 1 to total hold the tiles 1 to total. With the blank back in
    ''' the last cell, slides reach only even orders of the tiles, as the solved order is. When the
    ''' count of pairs out of order is odd, swapping the first two tiles makes it even. The deals of
    ''' all four boards call it.
    ''' </summary>
    Public Sub acertarParidade(cartela() As Integer, total As Integer)
        ' All four locals are Integer and start at 0 on every call, because they are ordinary
        ' locals and not Static. The count in inversoes depends on that zero start.
        Dim i, j, inversoes, guarda As Integer
        ' Covers every pair (i, j) with i < j over slots 1 to total. Slot 0 is never read. For
        ' total = 19 that gives 19 × 18 / 2 = 171 pairs, so the count fits easily in an Integer.
        For i = 1 To total - 1
            ' j starts one past i, so each pair is counted once and no slot is compared with
            ' itself.
            For j = i + 1 To total
                ' A pair counts when its larger value comes first. For example, with total = 4 and
                ' slots 2, 1, 4, 3, only the pairs (2,1) and (4,3) count. That gives 2, which is
                ' even, so no swap follows.
                If cartela(i) > cartela(j) Then inversoes += 1
            Next j
        Next i
        ' The count is never negative, so Mod 2 gives only 0 or 1 here. For example, 1, 3, 2 has
        ' one inversion, the pair (3,2), so the swap below runs. With total below 2 the loops do
        ' not run, the count stays 0 and nothing is swapped.
        If inversoes Mod 2 = 1 Then
            ' Swapping two neighbouring slots changes the count by exactly one, so an odd count
            ' becomes even. From 1, 3, 2, swapping slots 1 and 2 gives 3, 1, 2, which has two
            ' inversions. The array is passed ByVal, but an array is a reference type, so the
            ' caller's array itself is changed.
            guarda = cartela(1)
            ' Slot 2 takes slot 1's old place. Its own old value is saved nowhere else, so this
            ' line must come after guarda has saved slot 1.
            cartela(1) = cartela(2)
            ' Completes the exchange from the saved copy. Every value is still present exactly
            ' once, so the deal still holds 1 to total with no repeats.
            cartela(2) = guarda
        End If
    End Sub
    ''' <summary>
    ''' Starts a new game. It re-enables the tiles, resets the counter to 250 and deals 1 to 19 in
    ''' random order onto Button1 to Button19, with the blank on Button20.
    ''' </summary>
    Public Sub misturar2()
        ' Undoes the disabling done on a win, so the board is playable again after a reshuffle
        ' that follows a win.
        Form3.Button1.Enabled = True
        ' Setting Enabled to True on a button that is already enabled changes nothing, so this
        ' block has the same effect whether the last game was won, lost or still in play.
        Form3.Button2.Enabled = True
        Form3.Button3.Enabled = True
        Form3.Button4.Enabled = True
        Form3.Button5.Enabled = True
        Form3.Button6.Enabled = True
        Form3.Button7.Enabled = True
        Form3.Button8.Enabled = True
        Form3.Button9.Enabled = True
        Form3.Button10.Enabled = True
        Form3.Button11.Enabled = True
        Form3.Button12.Enabled = True
        Form3.Button13.Enabled = True
        Form3.Button14.Enabled = True
        Form3.Button15.Enabled = True
        Form3.Button16.Enabled = True
        Form3.Button17.Enabled = True
        Form3.Button18.Enabled = True
        Form3.Button19.Enabled = True
        ' Button20 is re-enabled like the others, although it starts the new game as the blank.
        Form3.Button20.Enabled = True

        ' Reset here as well as in verificar2, so any call to misturar2 gives a full 250 moves.
        click = 250
        ' The label is set before the deal, so it already reads "Cliques = 250" while the new
        ' numbers are drawn. The & operator turns the Integer into the text "250".
        Form3.Label1.Text = "Cliques = " & click
        ' The upper bound 20 gives indices 0 to 20. The deal reads and fills slots 1 to 19 only.
        ' The array is new on each call, so every slot not yet filled holds 0.
        Dim cartela_pronta(20) As Integer
        ' i is the scan index that checks a new draw against the slots already filled.
        Dim i As Integer
        ' num holds one draw, always a whole number from 1 to 19.
        Dim num As Integer
        Dim j As Integer

        ' repete carries the result of the duplicate scan from the For loop to the If that decides
        ' whether the draw is kept.
        Dim repete As Boolean

        ' The flag starts clear, so the first draw, which has only an empty slot to compare with,
        ' is accepted.
        repete = False

        ' j is the next slot to fill. Slots 1 to j - 1 already hold distinct values.
        j = 1

        cartela_pronta(i) = 1

        ' Repeats until 19 distinct values are placed. Each rejected draw costs a retry, so the
        ' number of draws varies. On average it takes about 19 × (1 + 1/2 + … + 1/19) ≈ 19 × 3.55
        ' ≈ 67 draws.
        While j <= 19
            ' Randomize with no argument seeds Rnd from the system timer. Here that seeding is
            ' repeated before every draw.
            Randomize()
            ' Rnd returns a value in [0, 1), so 19 * Rnd() + 1 lies in [1, 20) and Int truncates
            ' it to 1 to 19. For example, 0.999 gives 19.981, which becomes 19, and 0 gives 1.
            num = Int((19 * Rnd()) + 1)

            ' Scans slots 1 to j. Slot j is still 0 on this pass and num is at least 1, so
            ' including it never gives a false match.
            For i = 1 To j
                ' Compares the draw with each filled slot in turn. For example, if slots 1 to 3
                ' hold 7, 2, 15 and num = 2, the match at i = 2 sets the flag and leaves the loop.
                If cartela_pronta(i) = num Then
                    ' Marks the draw as a repeat. The If after the loop reads the flag and
                    ' discards the draw.
                    repete = True
                    ' One match is enough to reject the draw, so the remaining slots are not
                    ' checked.
                    Exit For
                End If
            Next i
            ' A duplicate is thrown away without filling a slot. j stays the same and the loop
            ' draws again.
            If repete = True Then

                ' Clearing the flag is needed. Left True, every later draw would be rejected and
                ' the loop would never end.
                repete = False
            Else
                ' Fill, then advance. The slot number also picks the button: slot k goes onto
                ' Button k.
                cartela_pronta(j) = num
                ' j rises by exactly one per accepted draw, so after 19 acceptances it reaches 20
                ' and the While ends. The last slot fills only when the draw is the one value
                ' still missing. That is a chance of 1 in 19 per draw, so about 19 draws on
                ' average are spent on that slot alone.
                j += 1

            End If

        End While
        ' An odd order could never be won, so acertarParidade makes the deal even.
        acertarParidade(cartela_pronta, 19)
        ' The Integer converts to String on assignment. The Text becomes "1" to "19" with no
        ' padding, matching the literals that modelo2 and verificar2 compare against.
        Form3.Button1.Text = cartela_pronta(1)
        ' acertarParidade may have swapped slots 1 and 2, so Button1 and Button2 show the
        ' corrected order, not the order of the raw draws.
        Form3.Button2.Text = cartela_pronta(2)
        Form3.Button3.Text = cartela_pronta(3)
        Form3.Button4.Text = cartela_pronta(4)
        Form3.Button5.Text = cartela_pronta(5)
        Form3.Button6.Text = cartela_pronta(6)
        Form3.Button7.Text = cartela_pronta(7)
        Form3.Button8.Text = cartela_pronta(8)
        Form3.Button9.Text = cartela_pronta(9)
        ' Each assignment replaces the earlier Text, so no number from a finished or lost game is
        ' left on any button.
        Form3.Button10.Text = cartela_pronta(10)
        Form3.Button11.Text = cartela_pronta(11)
        Form3.Button12.Text = cartela_pronta(12)
        Form3.Button13.Text = cartela_pronta(13)
        Form3.Button14.Text = cartela_pronta(14)
        Form3.Button15.Text = cartela_pronta(15)
        Form3.Button16.Text = cartela_pronta(16)
        Form3.Button17.Text = cartela_pronta(17)
        Form3.Button18.Text = cartela_pronta(18)
        ' Button19 gets the last dealt slot. Slot 20 of the array is never written, and no button
        ' reads it.
        Form3.Button19.Text = cartela_pronta(19)
        ' The blank always starts on Button20, the same place the win check requires. Only texts
        ' change here; the pictures follow when modelo2 runs.
        Form3.Button20.Text = ""
    End Sub


End Module
