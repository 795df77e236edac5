' Picks one of sixty categories at random, checks its radio button, and then loads that category's
' list of links from a text file on a server. StartLinksRandom works in two passes that share only
' the form's radio-button state. The first pass draws a number and checks the matching button. The
' second pass tests every button and, for each one found checked, calls eraseLinks and then the
' loader tied to that button. Buttons 1 to 30 go through radioOff and buttons 31 to 60 through
' radioOff2 before being checked, and the chosen caption is copied into Scan's NowPlayingCat.
' Loading uses numbered method families on this form (CATL, Cat, CatB) plus one Scan set and one
' CPlayer fetcher, each paired with one fixed file.
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing, so its results are side effects on this form, on
    ''' Scan and on whatever the loaders fill. The second pass reads Checked rather than the drawn
    ''' number, so it loads whatever buttons are checked when it runs. If the first pass fails
    ''' before checking a button, the second pass still loads any button that was already checked.
    ''' If no button is checked, nothing is fetched. Every loading call here has an eraseLinks call
    ''' placed just before it.
    ''' </summary>
    Sub StartLinksRandom()
        Try
            ' y holds the drawn category number, 1 to 60, and is read only inside the first Try;
            ' the second pass never looks at it.
            Dim y As Integer
            ' A new Random is built on every call. Seeding it from a fresh Guid's hash gives a
            ' different seed each time. The parameterless constructor on .NET Framework seeds from
            ' the system tick count, so two calls within the same tick would draw the same number.
            ' The hash can be any Integer, negative ones included, and the Random(Integer)
            ' constructor accepts all of them.
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound is exclusive, so y runs from 1 to 60 inclusive, with each value
            ' equally likely and one value per button. For example, Next(1, 61) can return 60 but
            ' never 61, so RadioButton60 can be drawn and every possible value has a branch below.
            ' Adding a category means raising 61 to one past the new highest button and adding a
            ' matching branch.
            y = r.Next(1, 61)
            ' Each of the sixty branches takes the same three steps in the same order: call the
            ' reset helper for the button's half, set that button's Checked, then copy its Text to
            ' Scan.NowPlayingCat. Because the reset comes first, whatever it does to the buttons
            ' is finished before the chosen one is set.
            If y = 1 Then
                radioOff()
                RadioButton1.Checked = True
                ' The caption copied is the button's Text at this moment, so renaming a button in
                ' the designer changes what Scan shows without any change here.
                Scan.NowPlayingCat.Text = RadioButton1.Text
            ElseIf y = 2 Then
                radioOff()
                RadioButton2.Checked = True
                ' RadioButton2 is the one category whose second-pass block fetches twenty files
                ' instead of one.
                Scan.NowPlayingCat.Text = RadioButton2.Text
            ElseIf y = 3 Then
                radioOff()
                RadioButton3.Checked = True
                Scan.NowPlayingCat.Text = RadioButton3.Text
            ElseIf y = 4 Then
                radioOff()
                RadioButton4.Checked = True
                Scan.NowPlayingCat.Text = RadioButton4.Text
            ElseIf y = 5 Then
                radioOff()
                RadioButton5.Checked = True
                Scan.NowPlayingCat.Text = RadioButton5.Text
            ElseIf y = 6 Then
                radioOff()
                RadioButton6.Checked = True
                Scan.NowPlayingCat.Text = RadioButton6.Text
            ElseIf y = 7 Then
                radioOff()
                RadioButton7.Checked = True
                Scan.NowPlayingCat.Text = RadioButton7.Text
            ElseIf y = 8 Then
                radioOff()
                RadioButton8.Checked = True
                Scan.NowPlayingCat.Text = RadioButton8.Text
            ElseIf y = 9 Then
                radioOff()
                RadioButton9.Checked = True
                Scan.NowPlayingCat.Text = RadioButton9.Text
            ElseIf y = 10 Then
                radioOff()
                RadioButton10.Checked = True
                Scan.NowPlayingCat.Text = RadioButton10.Text
            ElseIf y = 11 Then
                radioOff()
                RadioButton11.Checked = True
                Scan.NowPlayingCat.Text = RadioButton11.Text
            ElseIf y = 12 Then
                radioOff()
                RadioButton12.Checked = True
                Scan.NowPlayingCat.Text = RadioButton12.Text
            ElseIf y = 13 Then
                radioOff()
                RadioButton13.Checked = True
                Scan.NowPlayingCat.Text = RadioButton13.Text
            ElseIf y = 14 Then
                radioOff()
                RadioButton14.Checked = True
                Scan.NowPlayingCat.Text = RadioButton14.Text
            ElseIf y = 15 Then
                radioOff()
                RadioButton15.Checked = True
                Scan.NowPlayingCat.Text = RadioButton15.Text
            ElseIf y = 16 Then
                radioOff()
                RadioButton16.Checked = True
                Scan.NowPlayingCat.Text = RadioButton16.Text
            ElseIf y = 17 Then
                radioOff()
                RadioButton17.Checked = True
                Scan.NowPlayingCat.Text = RadioButton17.Text
            ElseIf y = 18 Then
                radioOff()
                RadioButton18.Checked = True
                Scan.NowPlayingCat.Text = RadioButton18.Text
            ElseIf y = 19 Then
                radioOff()
                RadioButton19.Checked = True
                Scan.NowPlayingCat.Text = RadioButton19.Text
            ElseIf y = 20 Then
                radioOff()
                RadioButton20.Checked = True
                Scan.NowPlayingCat.Text = RadioButton20.Text
            ElseIf y = 21 Then
                radioOff()
                RadioButton21.Checked = True
                Scan.NowPlayingCat.Text = RadioButton21.Text
            ElseIf y = 22 Then
                radioOff()
                RadioButton22.Checked = True
                Scan.NowPlayingCat.Text = RadioButton22.Text
            ElseIf y = 23 Then
                radioOff()
                RadioButton23.Checked = True
                Scan.NowPlayingCat.Text = RadioButton23.Text
            ElseIf y = 24 Then
                radioOff()
                RadioButton24.Checked = True
                Scan.NowPlayingCat.Text = RadioButton24.Text
            ElseIf y = 25 Then
                radioOff()
                RadioButton25.Checked = True
                Scan.NowPlayingCat.Text = RadioButton25.Text
            ElseIf y = 26 Then
                radioOff()
                RadioButton26.Checked = True
                Scan.NowPlayingCat.Text = RadioButton26.Text
            ElseIf y = 27 Then
                radioOff()
                RadioButton27.Checked = True
                Scan.NowPlayingCat.Text = RadioButton27.Text
            ElseIf y = 28 Then
                radioOff()
                RadioButton28.Checked = True
                Scan.NowPlayingCat.Text = RadioButton28.Text
            ElseIf y = 29 Then
                radioOff()
                RadioButton29.Checked = True
                Scan.NowPlayingCat.Text = RadioButton29.Text
            ElseIf y = 30 Then
                radioOff()
                RadioButton30.Checked = True
                Scan.NowPlayingCat.Text = RadioButton30.Text
            ElseIf y = 31 Then
                ' From 31 upward the branches call radioOff2 instead of radioOff. The split
                ' between 30 and 31 is the only difference between the two halves of this chain. A
                ' button moved across that boundary would need its helper swapped to keep the
                ' pattern.
                radioOff2()
                RadioButton31.Checked = True
                Scan.NowPlayingCat.Text = RadioButton31.Text
            ElseIf y = 32 Then
                radioOff2()
                RadioButton32.Checked = True
                Scan.NowPlayingCat.Text = RadioButton32.Text
            ElseIf y = 33 Then
                radioOff2()
                RadioButton33.Checked = True
                Scan.NowPlayingCat.Text = RadioButton33.Text
            ElseIf y = 34 Then
                radioOff2()
                RadioButton34.Checked = True
                Scan.NowPlayingCat.Text = RadioButton34.Text
            ElseIf y = 35 Then
                radioOff2()
                RadioButton35.Checked = True
                Scan.NowPlayingCat.Text = RadioButton35.Text
            ElseIf y = 36 Then
                radioOff2()
                RadioButton36.Checked = True
                Scan.NowPlayingCat.Text = RadioButton36.Text
            ElseIf y = 37 Then
                radioOff2()
                RadioButton37.Checked = True
                Scan.NowPlayingCat.Text = RadioButton37.Text
            ElseIf y = 38 Then
                radioOff2()
                RadioButton38.Checked = True
                Scan.NowPlayingCat.Text = RadioButton38.Text
            ElseIf y = 39 Then
                radioOff2()
                RadioButton39.Checked = True
                Scan.NowPlayingCat.Text = RadioButton39.Text
            ElseIf y = 40 Then
                radioOff2()
                RadioButton40.Checked = True
                Scan.NowPlayingCat.Text = RadioButton40.Text
            ElseIf y = 41 Then
                radioOff2()
                RadioButton41.Checked = True
                Scan.NowPlayingCat.Text = RadioButton41.Text
            ElseIf y = 42 Then
                radioOff2()
                RadioButton42.Checked = True
                Scan.NowPlayingCat.Text = RadioButton42.Text
            ElseIf y = 43 Then
                radioOff2()
                RadioButton43.Checked = True
                Scan.NowPlayingCat.Text = RadioButton43.Text
            ElseIf y = 44 Then
                radioOff2()
                RadioButton44.Checked = True
                Scan.NowPlayingCat.Text = RadioButton44.Text
            ElseIf y = 45 Then
                ' Worked example: y = 45 calls radioOff2, checks RadioButton45 and copies its
                ' caption to Scan; the second pass then matches RadioButton45 and calls
                ' ReturnTextFromURLCatB15, since 45 - 30 = 15.
                radioOff2()
                RadioButton45.Checked = True
                Scan.NowPlayingCat.Text = RadioButton45.Text
            ElseIf y = 46 Then
                radioOff2()
                RadioButton46.Checked = True
                Scan.NowPlayingCat.Text = RadioButton46.Text
            ElseIf y = 47 Then
                radioOff2()
                RadioButton47.Checked = True
                Scan.NowPlayingCat.Text = RadioButton47.Text
            ElseIf y = 48 Then
                radioOff2()
                RadioButton48.Checked = True
                Scan.NowPlayingCat.Text = RadioButton48.Text
            ElseIf y = 49 Then
                radioOff2()
                RadioButton49.Checked = True
                Scan.NowPlayingCat.Text = RadioButton49.Text
            ElseIf y = 50 Then
                radioOff2()
                RadioButton50.Checked = True
                Scan.NowPlayingCat.Text = RadioButton50.Text
            ElseIf y = 51 Then
                radioOff2()
                RadioButton51.Checked = True
                Scan.NowPlayingCat.Text = RadioButton51.Text
            ElseIf y = 52 Then
                radioOff2()
                RadioButton52.Checked = True
                Scan.NowPlayingCat.Text = RadioButton52.Text
            ElseIf y = 53 Then
                radioOff2()
                RadioButton53.Checked = True
                Scan.NowPlayingCat.Text = RadioButton53.Text
            ElseIf y = 54 Then
                radioOff2()
                RadioButton54.Checked = True
                Scan.NowPlayingCat.Text = RadioButton54.Text
            ElseIf y = 55 Then
                radioOff2()
                RadioButton55.Checked = True
                Scan.NowPlayingCat.Text = RadioButton55.Text
            ElseIf y = 56 Then
                radioOff2()
                RadioButton56.Checked = True
                Scan.NowPlayingCat.Text = RadioButton56.Text
            ElseIf y = 57 Then
                radioOff2()
                RadioButton57.Checked = True
                Scan.NowPlayingCat.Text = RadioButton57.Text
            ElseIf y = 58 Then
                radioOff2()
                RadioButton58.Checked = True
                Scan.NowPlayingCat.Text = RadioButton58.Text
            ElseIf y = 59 Then
                radioOff2()
                RadioButton59.Checked = True
                Scan.NowPlayingCat.Text = RadioButton59.Text
            ElseIf y = 60 Then
                radioOff2()
                RadioButton60.Checked = True
                Scan.NowPlayingCat.Text = RadioButton60.Text
            End If
        Catch
        End Try
        ' The first pass's bare Catch discards any exception, so a failure there, for example
        ' while setting Scan's caption, still lets the method reach this pass with whatever
        ' buttons are checked. This pass tests all sixty buttons with separate If blocks, not
        ' ElseIf, so each checked button gets its own erase-and-load, in the order the blocks
        ' appear. An exception here ends the scan at that point and skips the remaining buttons.
        ' It is then discarded, so the caller is never told that a load failed.
        Try
            ' Button 1 is the only category loaded through CPlayer rather than through this form
            ' or Scan, and it reads a single list file.
            If RadioButton1.Checked = True Then
                eraseLinks()
                ' The second argument is False in every loading call in this method, this one
                ' included; what it changes is decided inside the loaders.
                CPlayer.ReturnTextFromURL500("https://files.example/PelneliaBrowse/CATEGORIES/MIX/MIXLINKS.txt", False)
            End If
            ' Category 2 is the news site set: twenty files, PelneliaNewsSites1 to PelneliaNewsSites20.
            ' Each is read by the Scan method with the matching number, for example
            ' ReturnTextFromURL7 reads PelneliaNewsSites7.txt. Method number and file number have to
            ' stay matched.
            If RadioButton2.Checked = True Then
                ' eraseLinks is called once here, ahead of all twenty fetches, not before each
                ' one, so the twenty news lists are loaded back to back after a single erase.
                eraseLinks()
                ' The twenty calls run one after another in file order. An exception from any of
                ' them skips the remaining news files and every later button check.
                Scan.ReturnTextFromURL("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites1.txt", False)
                Scan.ReturnTextFromURL2("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites2.txt", False)
                Scan.ReturnTextFromURL3("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites3.txt", False)
                Scan.ReturnTextFromURL4("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites4.txt", False)
                Scan.ReturnTextFromURL5("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites5.txt", False)
                Scan.ReturnTextFromURL6("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites6.txt", False)
                Scan.ReturnTextFromURL7("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites7.txt", False)
                Scan.ReturnTextFromURL8("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites8.txt", False)
                Scan.ReturnTextFromURL9("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites9.txt", False)
                Scan.ReturnTextFromURL10("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites10.txt", False)
                Scan.ReturnTextFromURL11("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites11.txt", False)
                Scan.ReturnTextFromURL12("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites12.txt", False)
                Scan.ReturnTextFromURL13("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites13.txt", False)
                Scan.ReturnTextFromURL14("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites14.txt", False)
                Scan.ReturnTextFromURL15("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites15.txt", False)
                Scan.ReturnTextFromURL16("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites16.txt", False)
                Scan.ReturnTextFromURL17("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites17.txt", False)
                Scan.ReturnTextFromURL18("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites18.txt", False)
                Scan.ReturnTextFromURL19("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites19.txt", False)
                Scan.ReturnTextFromURL20("https://files.example/NewsPelnelia/NewsSites/PelneliaNewsSites20.txt", False)
            End If
            ' Buttons 3 to 20 map to the CATL loaders with an offset of two. Button n calls
            ' ReturnTextFromURLCATL(n - 2) and reads the file whose folder and name both carry n -
            ' 2. For example, RadioButton3 gives CATL1 and RadioButton20 gives CATL18.
            If RadioButton3.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL1("https://files.example/PelneliaBrowse/CATEGORIES/CATL1/CATLINKS1.txt", False)
            End If
            ' Applying the offset: RadioButton4 gives 4 - 2 = 2, so it calls
            ' ReturnTextFromURLCATL2 with the CATL2 folder's CATLINKS2 file.
            If RadioButton4.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL2("https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATLINKS2.txt", False)
            End If
            If RadioButton5.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL3("https://files.example/PelneliaBrowse/CATEGORIES/CATL3/CATLINKS3.txt", False)
            End If
            If RadioButton6.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL4("https://files.example/PelneliaBrowse/CATEGORIES/CATL4/CATLINKS4.txt", False)
            End If
            If RadioButton7.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL5("https://files.example/PelneliaBrowse/CATEGORIES/CATL5/CATLINKS5.txt", False)
            End If
            If RadioButton8.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL6("https://files.example/PelneliaBrowse/CATEGORIES/CATL6/CATLINKS6.txt", False)
            End If
            If RadioButton9.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL7("https://files.example/PelneliaBrowse/CATEGORIES/CATL7/CATLINKS7.txt", False)
            End If
            If RadioButton10.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL8("https://files.example/PelneliaBrowse/CATEGORIES/CATL8/CATLINKS8.txt", False)
            End If
            If RadioButton11.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL9("https://files.example/PelneliaBrowse/CATEGORIES/CATL9/CATLINKS9.txt", False)
            End If
            ' RadioButton12 gives CATL10. From here the loader and file numbers have two digits,
            ' but the offset of two still holds.
            If RadioButton12.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL10("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATLINKS10.txt", False)
            End If
            If RadioButton13.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL11("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATLINKS11.txt", False)
            End If
            If RadioButton14.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL12("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATLINKS12.txt", False)
            End If
            If RadioButton15.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL13("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATLINKS13.txt", False)
            End If
            If RadioButton16.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL14("https://files.example/PelneliaBrowse/CATEGORIES/CATL14/CATLINKS14.txt", False)
            End If
            If RadioButton17.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL15("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATLINKS15.txt", False)
            End If
            If RadioButton18.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL16("https://files.example/PelneliaBrowse/CATEGORIES/CATL16/CATLINKS16.txt", False)
            End If
            If RadioButton19.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL17("https://files.example/PelneliaBrowse/CATEGORIES/CATL17/CATLINKS17.txt", False)
            End If
            If RadioButton20.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL18("https://files.example/PelneliaBrowse/CATEGORIES/CATL18/CATLINKS18.txt", False)
            End If
            ' Buttons 21 to 30 switch to the Cat loader family with an offset of twenty: button n
            ' calls ReturnTextFromURLCat(n - 20), so RadioButton21 gives Cat1. The file name
            ' pattern also changes here, with the number between CAT and LINKS. A CATL line copied
            ' as a template therefore needs both its folder and its file name changed.
            If RadioButton21.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat1("https://files.example/PelneliaBrowse/CATEGORIES/CAT1/CAT1LINKS.txt", False)
            End If
            If RadioButton22.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat2("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2LINKS.txt", False)
            End If
            If RadioButton23.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat3("https://files.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3LINKS.txt", False)
            End If
            If RadioButton24.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat4("https://files.example/PelneliaBrowse/CATEGORIES/CAT4/CAT4LINKS.txt", False)
            End If
            If RadioButton25.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat5("https://files.example/PelneliaBrowse/CATEGORIES/CAT5/CAT5LINKS.txt", False)
            End If
            If RadioButton26.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat6("https://files.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6LINKS.txt", False)
            End If
            If RadioButton27.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat7("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7LINKS.txt", False)
            End If
            If RadioButton28.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat8("https://files.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8LINKS.txt", False)
            End If
            If RadioButton29.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat9("https://files.example/PelneliaBrowse/CATEGORIES/CAT9/CAT9LINKS.txt", False)
            End If
            ' RadioButton30 gives Cat10 and closes this family. It is also the last button handled
            ' through radioOff in the first pass, so the Cat family and the radioOff half end at
            ' the same button.
            If RadioButton30.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat10("https://files.example/PelneliaBrowse/CATEGORIES/CAT10/CAT10LINKS.txt", False)
            End If
            ' Buttons 31 to 60 use the CatB family with an offset of thirty: button n calls
            ' ReturnTextFromURLCatB(n - 30). These are the buttons whose first-pass branches call
            ' radioOff2, so this family lines up with the second reset helper.
            If RadioButton31.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB1("https://files.example/PelneliaBrowse/CATEGORIES/CATB1/CATB1LINKS.txt", False)
            End If
            If RadioButton32.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB2("https://files.example/PelneliaBrowse/CATEGORIES/CATB2/CATB2LINKS.txt", False)
            End If
            If RadioButton33.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB3("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3LINKS.txt", False)
            End If
            If RadioButton34.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB4("https://files.example/PelneliaBrowse/CATEGORIES/CATB4/CATB4LINKS.txt", False)
            End If
            If RadioButton35.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB5("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5LINKS.txt", False)
            End If
            If RadioButton36.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB6("https://files.example/PelneliaBrowse/CATEGORIES/CATB6/CATB6LINKS.txt", False)
            End If
            If RadioButton37.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB7("https://files.example/PelneliaBrowse/CATEGORIES/CATB7/CATB7LINKS.txt", False)
            End If
            If RadioButton38.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB8("https://files.example/PelneliaBrowse/CATEGORIES/CATB8/CATB8LINKS.txt", False)
            End If
            If RadioButton39.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB9("https://files.example/PelneliaBrowse/CATEGORIES/CATB9/CATB9LINKS.txt", False)
            End If
            If RadioButton40.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB10("https://files.example/PelneliaBrowse/CATEGORIES/CATB10/CATB10LINKS.txt", False)
            End If
            ' Worked example: a draw of y = 41 checks RadioButton41 after radioOff2 and copies its
            ' caption to Scan. This block then matches and loads CatB11, since 41 - 30 = 11.
            If RadioButton41.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB11("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11LINKS.txt", False)
            End If
            If RadioButton42.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB12("https://files.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12LINKS.txt", False)
            End If
            If RadioButton43.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB13("https://files.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13LINKS.txt", False)
            End If
            If RadioButton44.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB14("https://files.example/PelneliaBrowse/CATEGORIES/CATB14/CATB14LINKS.txt", False)
            End If
            If RadioButton45.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB15("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15LINKS.txt", False)
            End If
            If RadioButton46.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB16("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16LINKS.txt", False)
            End If
            If RadioButton47.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB17("https://files.example/PelneliaBrowse/CATEGORIES/CATB17/CATB17LINKS.txt", False)
            End If
            If RadioButton48.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB18("https://files.example/PelneliaBrowse/CATEGORIES/CATB18/CATB18LINKS.txt", False)
            End If
            If RadioButton49.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB19("https://files.example/PelneliaBrowse/CATEGORIES/CATB19/CATB19LINKS.txt", False)
            End If
            ' RadioButton50 gives CatB20. Its folder and file both carry 20, matching the method
            ' number, as in every CatB line here.
            If RadioButton50.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB20("https://files.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20LINKS.txt", False)
            End If
            If RadioButton51.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB21("https://files.example/PelneliaBrowse/CATEGORIES/CATB21/CATB21LINKS.txt", False)
            End If
            If RadioButton52.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB22("https://files.example/PelneliaBrowse/CATEGORIES/CATB22/CATB22LINKS.txt", False)
            End If
            If RadioButton53.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB23("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23LINKS.txt", False)
            End If
            If RadioButton54.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB24("https://files.example/PelneliaBrowse/CATEGORIES/CATB24/CATB24LINKS.txt", False)
            End If
            If RadioButton55.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB25("https://files.example/PelneliaBrowse/CATEGORIES/CATB25/CATB25LINKS.txt", False)
            End If
            If RadioButton56.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB26("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26LINKS.txt", False)
            End If
            If RadioButton57.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB27("https://files.example/PelneliaBrowse/CATEGORIES/CATB27/CATB27LINKS.txt", False)
            End If
            If RadioButton58.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB28("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28LINKS.txt", False)
            End If
            If RadioButton59.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB29("https://files.example/PelneliaBrowse/CATEGORIES/CATB29/CATB29LINKS.txt", False)
            End If
            ' RadioButton60 gives CatB30, the highest file number in this method. A sixty-first
            ' category needs three changes: a new branch in the first pass, a raised bound on
            ' Next, and a new block here. Without the first two the button is never drawn. Without
            ' the block it can be drawn but loads nothing.
            If RadioButton60.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB30("https://files.example/PelneliaBrowse/CATEGORIES/CATB30/CATB30LINKS.txt", False)
            End If
        Catch E As Exception
        End Try
    End Sub
End Class
