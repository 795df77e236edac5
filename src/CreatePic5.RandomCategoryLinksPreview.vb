' Picks one of sixty category radio buttons at random, loads that category's link list, and then
' brings a web preview panel forward. The work runs in two phases that share nothing but the
' buttons' Checked state. The first phase draws a number, calls radioOff or radioOff2, checks the
' matching button and copies its caption to Scan.NowPlayingCat. The second phase tests every
' button in turn and, for each checked one, calls eraseLinks and then that button's loader. A fade
' of this form and CreatePic12 follows, then Scan.currentcategory, then a network check that
' either docks WebPreviewDisplay over the other panels or shows a message; exceptions in every
' phase are caught and dropped without any report.
Imports System.CodeDom
Imports System.Drawing.Printing
Imports System.Media
Imports System.Math
Imports System.Threading
Imports System.Threading.Thread
Imports WMPLib
Imports System.Net.NetworkInformation

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is on controls of this form, Scan,
    ''' CPlayer and CreatePic12. The load phase reads Checked rather than the drawn number. So a
    ''' button left checked from before, for example when the selection phase threw before its
    ''' branch ran, still has its links loaded.
    ''' </summary>
    Sub LoadLinksRandom()
        ' An exception anywhere in the draw or in a branch is swallowed by the empty Catch below.
        ' Execution then continues into the load phase, which works from whatever buttons are
        ' checked at that moment.
        Try
            ' A new Random is seeded from a Guid on each call, so calls made close together pick
            ' independently.
            Dim linink As New Random(Guid.NewGuid().GetHashCode())
            ' Holds the drawn number. Value N always selects RadioButtonN: a draw of 4 checks
            ' RadioButton4 after calling radioOff, and a draw of 37 checks RadioButton37 after
            ' calling radioOff2.
            Dim liniife As Integer
            ' The upper bound of Next is exclusive, so the value is 1 through 60.
            liniife = linink.Next(1, 61)

            ' The chain has one branch for each value from 1 to 60 and no Else, and the draw never
            ' leaves that range, so exactly one branch runs per call. Each branch keeps the same
            ' order: the radioOff routine first, then Checked, then the caption copy. The new
            ' button is therefore checked after, not before, whatever that routine changes.
            If liniife = 1 Then
                radioOff()
                ' Setting Checked to True raises CheckedChanged when the value actually changes,
                ' so any handler wired to this button runs here, before the caption is copied.
                ' With AutoCheck on, WinForms also clears the other radio buttons in the same
                ' container.
                RadioButton1.Checked = True
                ' Scan.NowPlayingCat receives the button's own Text, so this label follows the
                ' button caption with no separate name table to keep in step.
                Scan.NowPlayingCat.Text = RadioButton1.Text
            ElseIf liniife = 2 Then
                radioOff()
                RadioButton2.Checked = True
                Scan.NowPlayingCat.Text = RadioButton2.Text
            ElseIf liniife = 3 Then
                radioOff()
                RadioButton3.Checked = True
                Scan.NowPlayingCat.Text = RadioButton3.Text
            ElseIf liniife = 4 Then
                radioOff()
                RadioButton4.Checked = True
                Scan.NowPlayingCat.Text = RadioButton4.Text
            ElseIf liniife = 5 Then
                radioOff()
                RadioButton5.Checked = True
                Scan.NowPlayingCat.Text = RadioButton5.Text
            ElseIf liniife = 6 Then
                radioOff()
                RadioButton6.Checked = True
                Scan.NowPlayingCat.Text = RadioButton6.Text
            ElseIf liniife = 7 Then
                radioOff()
                RadioButton7.Checked = True
                Scan.NowPlayingCat.Text = RadioButton7.Text
            ElseIf liniife = 8 Then
                radioOff()
                RadioButton8.Checked = True
                Scan.NowPlayingCat.Text = RadioButton8.Text
            ElseIf liniife = 9 Then
                radioOff()
                RadioButton9.Checked = True
                Scan.NowPlayingCat.Text = RadioButton9.Text
            ElseIf liniife = 10 Then
                radioOff()
                RadioButton10.Checked = True
                Scan.NowPlayingCat.Text = RadioButton10.Text
            ElseIf liniife = 11 Then
                radioOff()
                RadioButton11.Checked = True
                Scan.NowPlayingCat.Text = RadioButton11.Text
            ElseIf liniife = 12 Then
                radioOff()
                RadioButton12.Checked = True
                Scan.NowPlayingCat.Text = RadioButton12.Text
            ElseIf liniife = 13 Then
                radioOff()
                RadioButton13.Checked = True
                Scan.NowPlayingCat.Text = RadioButton13.Text
            ElseIf liniife = 14 Then
                radioOff()
                RadioButton14.Checked = True
                Scan.NowPlayingCat.Text = RadioButton14.Text
            ElseIf liniife = 15 Then
                radioOff()
                RadioButton15.Checked = True
                Scan.NowPlayingCat.Text = RadioButton15.Text
            ElseIf liniife = 16 Then
                radioOff()
                RadioButton16.Checked = True
                Scan.NowPlayingCat.Text = RadioButton16.Text
            ElseIf liniife = 17 Then
                radioOff()
                RadioButton17.Checked = True
                Scan.NowPlayingCat.Text = RadioButton17.Text
            ElseIf liniife = 18 Then
                radioOff()
                RadioButton18.Checked = True
                Scan.NowPlayingCat.Text = RadioButton18.Text
            ElseIf liniife = 19 Then
                radioOff()
                RadioButton19.Checked = True
                Scan.NowPlayingCat.Text = RadioButton19.Text
            ElseIf liniife = 20 Then
                radioOff()
                RadioButton20.Checked = True
                Scan.NowPlayingCat.Text = RadioButton20.Text
            ElseIf liniife = 21 Then
                radioOff()
                RadioButton21.Checked = True
                Scan.NowPlayingCat.Text = RadioButton21.Text
            ElseIf liniife = 22 Then
                radioOff()
                RadioButton22.Checked = True
                Scan.NowPlayingCat.Text = RadioButton22.Text
            ElseIf liniife = 23 Then
                radioOff()
                RadioButton23.Checked = True
                Scan.NowPlayingCat.Text = RadioButton23.Text
            ElseIf liniife = 24 Then
                radioOff()
                RadioButton24.Checked = True
                Scan.NowPlayingCat.Text = RadioButton24.Text
            ElseIf liniife = 25 Then
                radioOff()
                RadioButton25.Checked = True
                Scan.NowPlayingCat.Text = RadioButton25.Text
            ElseIf liniife = 26 Then
                radioOff()
                RadioButton26.Checked = True
                Scan.NowPlayingCat.Text = RadioButton26.Text
            ElseIf liniife = 27 Then
                radioOff()
                RadioButton27.Checked = True
                Scan.NowPlayingCat.Text = RadioButton27.Text
            ElseIf liniife = 28 Then
                radioOff()
                RadioButton28.Checked = True
                Scan.NowPlayingCat.Text = RadioButton28.Text
            ElseIf liniife = 29 Then
                radioOff()
                RadioButton29.Checked = True
                Scan.NowPlayingCat.Text = RadioButton29.Text
            ElseIf liniife = 30 Then
                radioOff()
                RadioButton30.Checked = True
                Scan.NowPlayingCat.Text = RadioButton30.Text
            ElseIf liniife = 31 Then
                ' From RadioButton31 on, each branch calls radioOff2 instead of radioOff. This
                ' split at 31 matches the load phase below, where buttons 31 to 60 use the CatB
                ' loaders.
                radioOff2()
                RadioButton31.Checked = True
                Scan.NowPlayingCat.Text = RadioButton31.Text
            ElseIf liniife = 32 Then
                radioOff2()
                RadioButton32.Checked = True
                Scan.NowPlayingCat.Text = RadioButton32.Text
            ElseIf liniife = 33 Then
                radioOff2()
                RadioButton33.Checked = True
                Scan.NowPlayingCat.Text = RadioButton33.Text
            ElseIf liniife = 34 Then
                radioOff2()
                RadioButton34.Checked = True
                Scan.NowPlayingCat.Text = RadioButton34.Text
            ElseIf liniife = 35 Then
                radioOff2()
                RadioButton35.Checked = True
                Scan.NowPlayingCat.Text = RadioButton35.Text
            ElseIf liniife = 36 Then
                radioOff2()
                RadioButton36.Checked = True
                Scan.NowPlayingCat.Text = RadioButton36.Text
            ElseIf liniife = 37 Then
                radioOff2()
                RadioButton37.Checked = True
                Scan.NowPlayingCat.Text = RadioButton37.Text
            ElseIf liniife = 38 Then
                radioOff2()
                RadioButton38.Checked = True
                Scan.NowPlayingCat.Text = RadioButton38.Text
            ElseIf liniife = 39 Then
                radioOff2()
                RadioButton39.Checked = True
                Scan.NowPlayingCat.Text = RadioButton39.Text
            ElseIf liniife = 40 Then
                radioOff2()
                RadioButton40.Checked = True
                Scan.NowPlayingCat.Text = RadioButton40.Text
            ElseIf liniife = 41 Then
                radioOff2()
                RadioButton41.Checked = True
                Scan.NowPlayingCat.Text = RadioButton41.Text
            ElseIf liniife = 42 Then
                radioOff2()
                RadioButton42.Checked = True
                Scan.NowPlayingCat.Text = RadioButton42.Text
            ElseIf liniife = 43 Then
                radioOff2()
                RadioButton43.Checked = True
                Scan.NowPlayingCat.Text = RadioButton43.Text
            ElseIf liniife = 44 Then
                radioOff2()
                RadioButton44.Checked = True
                Scan.NowPlayingCat.Text = RadioButton44.Text
            ElseIf liniife = 45 Then
                radioOff2()
                RadioButton45.Checked = True
                Scan.NowPlayingCat.Text = RadioButton45.Text
            ElseIf liniife = 46 Then
                radioOff2()
                RadioButton46.Checked = True
                Scan.NowPlayingCat.Text = RadioButton46.Text
            ElseIf liniife = 47 Then
                radioOff2()
                RadioButton47.Checked = True
                Scan.NowPlayingCat.Text = RadioButton47.Text
            ElseIf liniife = 48 Then
                radioOff2()
                RadioButton48.Checked = True
                Scan.NowPlayingCat.Text = RadioButton48.Text
            ElseIf liniife = 49 Then
                radioOff2()
                RadioButton49.Checked = True
                Scan.NowPlayingCat.Text = RadioButton49.Text
            ElseIf liniife = 50 Then
                radioOff2()
                RadioButton50.Checked = True
                Scan.NowPlayingCat.Text = RadioButton50.Text
            ElseIf liniife = 51 Then
                radioOff2()
                RadioButton51.Checked = True
                Scan.NowPlayingCat.Text = RadioButton51.Text
            ElseIf liniife = 52 Then
                radioOff2()
                RadioButton52.Checked = True
                Scan.NowPlayingCat.Text = RadioButton52.Text
            ElseIf liniife = 53 Then
                radioOff2()
                RadioButton53.Checked = True
                Scan.NowPlayingCat.Text = RadioButton53.Text
            ElseIf liniife = 54 Then
                radioOff2()
                RadioButton54.Checked = True
                Scan.NowPlayingCat.Text = RadioButton54.Text
            ElseIf liniife = 55 Then
                radioOff2()
                RadioButton55.Checked = True
                Scan.NowPlayingCat.Text = RadioButton55.Text
            ElseIf liniife = 56 Then
                radioOff2()
                RadioButton56.Checked = True
                Scan.NowPlayingCat.Text = RadioButton56.Text
            ElseIf liniife = 57 Then
                radioOff2()
                RadioButton57.Checked = True
                Scan.NowPlayingCat.Text = RadioButton57.Text
            ElseIf liniife = 58 Then
                radioOff2()
                RadioButton58.Checked = True
                Scan.NowPlayingCat.Text = RadioButton58.Text
            ElseIf liniife = 59 Then
                radioOff2()
                RadioButton59.Checked = True
                Scan.NowPlayingCat.Text = RadioButton59.Text
            ElseIf liniife = 60 Then
                radioOff2()
                RadioButton60.Checked = True
                ' This is the last branch. A draw with no matching branch would check nothing and
                ' leave the previous selection to drive the load phase. Changing the bounds passed
                ' to Next therefore also means adding or removing branches here and load blocks
                ' below.
                Scan.NowPlayingCat.Text = RadioButton60.Text
            End If
        Catch
        End Try

        ' Every button is tested with its own If rather than an ElseIf chain. When several are
        ' checked, each of their loaders runs in button order, and each block's eraseLinks comes
        ' after the previous block's loader. An exception from any loader jumps straight to the
        ' outer Catch, which skips the remaining loads, the fade, Scan.currentcategory and the
        ' panel switch.
        Try
            ' Button 1 is the only one loaded through CPlayer.ReturnTextFromURL500. Every loader
            ' call in this method passes False as its second argument.
            If RadioButton1.Checked = True Then
                eraseLinks()
                CPlayer.ReturnTextFromURL500("https://downloads.example/PelneliaBrowse/CATEGORIES/MIX/MIXLINKS.txt", False)
            End If
            If RadioButton2.Checked = True Then
                ' eraseLinks runs once before all twenty Scan calls, not before each one, so none
                ' of the twenty calls is preceded by its own clear.
                eraseLinks()
                ' Button 2 makes twenty calls on Scan, ReturnTextFromURL through
                ' ReturnTextFromURL20. Each method's suffix matches the numbered file it is given,
                ' 1 to 20, and the calls are made one after another in that order.
                Scan.ReturnTextFromURL("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites1.txt", False)
                Scan.ReturnTextFromURL2("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites2.txt", False)
                Scan.ReturnTextFromURL3("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites3.txt", False)
                Scan.ReturnTextFromURL4("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites4.txt", False)
                Scan.ReturnTextFromURL5("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites5.txt", False)
                Scan.ReturnTextFromURL6("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites6.txt", False)
                Scan.ReturnTextFromURL7("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites7.txt", False)
                Scan.ReturnTextFromURL8("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites8.txt", False)
                Scan.ReturnTextFromURL9("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites9.txt", False)
                Scan.ReturnTextFromURL10("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites10.txt", False)
                Scan.ReturnTextFromURL11("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites11.txt", False)
                Scan.ReturnTextFromURL12("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites12.txt", False)
                Scan.ReturnTextFromURL13("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites13.txt", False)
                Scan.ReturnTextFromURL14("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites14.txt", False)
                Scan.ReturnTextFromURL15("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites15.txt", False)
                Scan.ReturnTextFromURL16("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites16.txt", False)
                Scan.ReturnTextFromURL17("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites17.txt", False)
                Scan.ReturnTextFromURL18("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites18.txt", False)
                Scan.ReturnTextFromURL19("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites19.txt", False)
                Scan.ReturnTextFromURL20("https://downloads.example/NewsPelnelia/NewsSites/PelneliaNewsSites20.txt", False)
            End If
            ' Buttons 3 to 20 call this form's ReturnTextFromURLCATL loaders, numbered by button
            ' minus two. For example, RadioButton10 calls ReturnTextFromURLCATL8 with the CATL8
            ' file, and RadioButton20 calls ReturnTextFromURLCATL18.
            If RadioButton3.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL1("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL1/CATLINKS1.txt", False)
            End If
            If RadioButton4.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL2("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL2/CATLINKS2.txt", False)
            End If
            If RadioButton5.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL3("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL3/CATLINKS3.txt", False)
            End If
            If RadioButton6.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL4("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL4/CATLINKS4.txt", False)
            End If
            If RadioButton7.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL5("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL5/CATLINKS5.txt", False)
            End If
            If RadioButton8.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL6("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL6/CATLINKS6.txt", False)
            End If
            If RadioButton9.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL7("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL7/CATLINKS7.txt", False)
            End If
            If RadioButton10.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL8("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL8/CATLINKS8.txt", False)
            End If
            If RadioButton11.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL9("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL9/CATLINKS9.txt", False)
            End If
            If RadioButton12.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL10("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL10/CATLINKS10.txt", False)
            End If
            If RadioButton13.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL11("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL11/CATLINKS11.txt", False)
            End If
            If RadioButton14.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL12("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL12/CATLINKS12.txt", False)
            End If
            If RadioButton15.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL13("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL13/CATLINKS13.txt", False)
            End If
            If RadioButton16.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL14("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL14/CATLINKS14.txt", False)
            End If
            If RadioButton17.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL15("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL15/CATLINKS15.txt", False)
            End If
            If RadioButton18.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL16("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL16/CATLINKS16.txt", False)
            End If
            If RadioButton19.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL17("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL17/CATLINKS17.txt", False)
            End If
            If RadioButton20.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCATL18("https://downloads.example/PelneliaBrowse/CATEGORIES/CATL18/CATLINKS18.txt", False)
            End If
            ' Buttons 21 to 30 use the ReturnTextFromURLCat loaders, numbered by button minus
            ' twenty, so RadioButton25 calls ReturnTextFromURLCat5 with the CAT5 file.
            If RadioButton21.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat1("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT1/CAT1LINKS.txt", False)
            End If
            If RadioButton22.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat2("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2LINKS.txt", False)
            End If
            If RadioButton23.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat3("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3LINKS.txt", False)
            End If
            If RadioButton24.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat4("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT4/CAT4LINKS.txt", False)
            End If
            If RadioButton25.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat5("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT5/CAT5LINKS.txt", False)
            End If
            If RadioButton26.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat6("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6LINKS.txt", False)
            End If
            If RadioButton27.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat7("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7LINKS.txt", False)
            End If
            If RadioButton28.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat8("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8LINKS.txt", False)
            End If
            If RadioButton29.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat9("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT9/CAT9LINKS.txt", False)
            End If
            If RadioButton30.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCat10("https://downloads.example/PelneliaBrowse/CATEGORIES/CAT10/CAT10LINKS.txt", False)
            End If
            ' Buttons 31 to 60 are the same range whose selection branches call radioOff2. They
            ' use the ReturnTextFromURLCatB loaders, numbered by button minus thirty:
            ' RadioButton45 calls ReturnTextFromURLCatB15 and RadioButton60 calls
            ' ReturnTextFromURLCatB30.
            If RadioButton31.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB1("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB1/CATB1LINKS.txt", False)
            End If
            If RadioButton32.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB2("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB2/CATB2LINKS.txt", False)
            End If
            If RadioButton33.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB3("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3LINKS.txt", False)
            End If
            If RadioButton34.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB4("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB4/CATB4LINKS.txt", False)
            End If
            If RadioButton35.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB5("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5LINKS.txt", False)
            End If
            If RadioButton36.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB6("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB6/CATB6LINKS.txt", False)
            End If
            If RadioButton37.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB7("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB7/CATB7LINKS.txt", False)
            End If
            If RadioButton38.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB8("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB8/CATB8LINKS.txt", False)
            End If
            If RadioButton39.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB9("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB9/CATB9LINKS.txt", False)
            End If
            If RadioButton40.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB10("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB10/CATB10LINKS.txt", False)
            End If
            If RadioButton41.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB11("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11LINKS.txt", False)
            End If
            If RadioButton42.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB12("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12LINKS.txt", False)
            End If
            If RadioButton43.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB13("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13LINKS.txt", False)
            End If
            If RadioButton44.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB14("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB14/CATB14LINKS.txt", False)
            End If
            If RadioButton45.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB15("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15LINKS.txt", False)
            End If
            If RadioButton46.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB16("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16LINKS.txt", False)
            End If
            If RadioButton47.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB17("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB17/CATB17LINKS.txt", False)
            End If
            If RadioButton48.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB18("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB18/CATB18LINKS.txt", False)
            End If
            If RadioButton49.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB19("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB19/CATB19LINKS.txt", False)
            End If
            If RadioButton50.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB20("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20LINKS.txt", False)
            End If
            If RadioButton51.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB21("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB21/CATB21LINKS.txt", False)
            End If
            If RadioButton52.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB22("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB22/CATB22LINKS.txt", False)
            End If
            If RadioButton53.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB23("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23LINKS.txt", False)
            End If
            If RadioButton54.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB24("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB24/CATB24LINKS.txt", False)
            End If
            If RadioButton55.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB25("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB25/CATB25LINKS.txt", False)
            End If
            If RadioButton56.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB26("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26LINKS.txt", False)
            End If
            If RadioButton57.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB27("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB27/CATB27LINKS.txt", False)
            End If
            If RadioButton58.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB28("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28LINKS.txt", False)
            End If
            If RadioButton59.Checked = True Then
                eraseLinks()
                ReturnTextFromURLCatB29("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB29/CATB29LINKS.txt", False)
            End If
            If RadioButton60.Checked = True Then
                ' If no button is checked when this list ends, neither eraseLinks nor any loader
                ' has run. The method still goes on to the fade and the panel switch with whatever
                ' links were loaded before.
                eraseLinks()
                ReturnTextFromURLCatB30("https://downloads.example/PelneliaBrowse/CATEGORIES/CATB30/CATB30LINKS.txt", False)
            End If

            ' This inner Try covers only the fade and the panel switch. An exception here is
            ' caught before reaching the outer handler and ends the method, which can leave this
            ' form or CreatePic12 partly faded.
            Try

                ' Fades both forms out together in nine steps, from 90 down to 10 by tens.
                For i1 = 90 To 10 Step -10
                    ' The division gives a Double because the / operator always divides in
                    ' floating point, so 90 / 100 is 0.9 rather than 0 and the steps run 0.9, 0.8
                    ' and on down to 0.1.
                    Me.Opacity = i1 / 100
                    ' Refresh repaints at once. This matters because Thread.Sleep below blocks the
                    ' calling thread, so queued paint messages would not be handled between steps.
                    Me.Refresh()
                    CreatePic12.Opacity = i1 / 100
                    CreatePic12.Refresh()
                    ' The nine 50 ms pauses add about 450 ms, during which the thread does nothing
                    ' else.
                    Thread.Sleep(50)
                Next

                ' i2# is a Double counter, and only this form fades back in. It starts at 0, below
                ' the 0.1 the first loop ended at, and rises by 0.1 per step. Repeated 0.1
                ' additions are not exact in binary floating point, so the final step count rests
                ' on that rounding, about a dozen steps.
                For i2# = 0 To 1.1 Step 0.1
                    Me.Opacity = i2
                    Me.Refresh()
                    ' With a 100 ms pause per step, the fade-in takes roughly 1.2 seconds.
                    ' CreatePic12 is not touched in this loop and stays at the 0.1 opacity set
                    ' above.
                    Thread.Sleep(100)
                Next
                Me.Opacity = 100
                ' CreatePic12 is hidden while still at opacity 0.1, and nothing in this method
                ' restores that value. If other code shows it again without resetting Opacity, it
                ' appears nearly transparent.
                CreatePic12.Visible = False
                ' Runs after the caption copy and the loaders, so any of that state it uses
                ' already reflects this pick. It also runs before the connectivity check, so it
                ' runs whether or not a network is found.
                Scan.currentcategory()

                ' GetIsNetworkAvailable reports only whether some network interface other than
                ' loopback or tunnel is up; it does not test reaching any server. The check also
                ' comes after the loaders were called, so loading is attempted whatever its
                ' result.
                If (NetworkInterface.GetIsNetworkAvailable()) Then
                    ' WebPreviewDisplay takes the whole client area with Fill. Every other panel
                    ' listed below gets Visible False together with Dock None, so only the preview
                    ' keeps a docked position afterward.
                    WebPreviewDisplay.Visible = True
                    WebPreviewDisplay.Dock = DockStyle.Fill
                    ' WebBrowser1 is shown along with its panel, while cmplayer1 is hidden and
                    ' undocked like the other panels.
                    WebBrowser1.Visible = True
                    cmplayer1.Visible = False
                    cmplayer1.Dock = DockStyle.None

                    ' The remaining panels, including the four CategorySelection panels and
                    ' MyPicturesDisplay, get the same hide-and-undock pair. A panel left off this
                    ' list keeps whatever Visible and Dock state it had before.
                    PDFdocumentViewer.Visible = False
                    PDFdocumentViewer.Dock = DockStyle.None
                    SpeechModule.Visible = False
                    SpeechModule.Dock = DockStyle.None
                    PelneliaFileExplorer.Visible = False
                    PelneliaFileExplorer.Dock = DockStyle.None
                    CategorySelection.Visible = False
                    CategorySelection.Dock = DockStyle.None
                    CategorySelection2.Visible = False
                    CategorySelection2.Dock = DockStyle.None
                    CategorySelection3.Visible = False
                    CategorySelection3.Dock = DockStyle.None
                    CategorySelection4.Visible = False
                    CategorySelection4.Dock = DockStyle.None
                    MyPicturesDisplay.Visible = False
                    MyPicturesDisplay.Dock = DockStyle.None

                Else
                    ' Chr(13) is a carriage return that splits the message onto two lines. MsgBox
                    ' is modal, so the method waits here until the user closes it. Me.Visible is
                    ' then set True while the panels keep their earlier state, since none of the
                    ' switching above ran.
                    MsgBox("No available Internet Detected" + Chr(13) + "Please Check Connectivity")
                    Me.Visible = True
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception

        End Try
    End Sub

End Class
