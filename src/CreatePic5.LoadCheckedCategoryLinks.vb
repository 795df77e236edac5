' Downloads a chosen set of link lists and then switches the form to its web preview. LoadLinks
' needs a network connection and a Yes from a confirmation box in English and Spanish, then tests
' RadioButton1 through RadioButton60 in order. For each checked button it runs radioOff or
' radioOff2, then eraseLinks, then the one loader paired with that button, then shows a success
' message. After the loading stage the form and CreatePic12 fade out, the form fades back in while
' CreatePic12 is hidden, Scan.currentcategory runs, and the panels are rearranged so
' WebPreviewDisplay fills the form. Exceptions at both levels are caught and dropped without a
' message, so a failure simply ends the routine early.
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. The selection comes entirely from the Checked state
    ''' of the sixty radio buttons when it is called, and the only feedback is the message boxes,
    ''' the fade and the panel changes.
    ''' </summary>
    Public Sub LoadLinks()

        ' Outer guard: an exception raised in the prompt, a reset routine or a loader lands in the
        ' empty Catch at the end. The user sees nothing, and every block after the failing one is
        ' skipped, along with the fade and the panel switch.
        Try

            ' When IsAvailable is False the method does nothing and shows no message. The "No
            ' available Internet" text further down is reached only if the connection drops
            ' between this check and the second one after the fade.
            If My.Computer.Network.IsAvailable = True Then
                ' The prompt pairs English with Spanish, as the success messages do. Any answer
                ' other than Yes skips every load, the fade and the panel switch.
                If MessageBox.Show("Load Selected Links" & vbCr & "This may take a couple of minutes.  Would you like to continue?" & vbCr & vbCr & "Cargar Enlaces Seleccionado" & vbCr & "Esto podría tardar unos minutos.  ¿Desea Continuar?", "Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then


                    ' The sixty checks are separate If blocks rather than an ElseIf chain, so
                    ' every block is tested in order. More than one load can run in a single call
                    ' if more than one button still reads Checked when its test is reached. Each
                    ' block calls its reset routine before eraseLinks and the download, so whether
                    ' later tests still see a checked button depends on what that routine changes.
                    If RadioButton1.Checked = True Then
                        ' Buttons 1 to 30 reset through radioOff, and buttons 31 to 60 reset
                        ' through radioOff2.
                        radioOff()
                        ' eraseLinks comes before the download in every block, so it acts on the
                        ' existing links before the new list is fetched. Swapping the two calls
                        ' would make it run after the list has loaded.
                        eraseLinks()
                        ' RadioButton1 is the only block that goes through CPlayer rather than
                        ' through Scan or a loader on this form, and it fetches the single MIX
                        ' list.
                        CPlayer.ReturnTextFromURL500("https://files.example/PelneliaBrowse/CATEGORIES/MIX/MIXLINKS.txt", False)
                        ' This message appears only if the loader call returns without throwing.
                        ' If the loader raises an exception, control jumps to the outer Catch and
                        ' the message never shows. Whether any links actually arrived is not
                        ' checked here.
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If


                    ' RadioButton2 is the only block that fetches more than one file: twenty
                    ' numbered news-site lists, each through its own numbered Scan method.
                    If RadioButton2.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ' The twenty calls run one after another in file order 1 to 20. An
                        ' exception in, for example, file 7 sends control to the outer Catch, so
                        ' files 8 to 20 are never requested and the final message is not shown.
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
                        ' A single confirmation covers all twenty news files, and it is shown only
                        ' after the twentieth call returns.
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    ' RadioButton3 through RadioButton20 map to the CATL loaders with the button
                    ' number minus two. RadioButton3 loads CATL1 and RadioButton20 loads CATL18,
                    ' and each loader is a member of this form reading its own folder's file.
                    If RadioButton3.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ' The second argument is False in every loader call in this method,
                        ' including the CPlayer and Scan ones.
                        ReturnTextFromURLCATL1("https://files.example/PelneliaBrowse/CATEGORIES/CATL1/CATLINKS1.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If


                    If RadioButton4.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL2("https://files.example/PelneliaBrowse/CATEGORIES/CATL2/CATLINKS2.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton5.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL3("https://files.example/PelneliaBrowse/CATEGORIES/CATL3/CATLINKS3.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton6.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL4("https://files.example/PelneliaBrowse/CATEGORIES/CATL4/CATLINKS4.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton7.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL5("https://files.example/PelneliaBrowse/CATEGORIES/CATL5/CATLINKS5.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton8.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL6("https://files.example/PelneliaBrowse/CATEGORIES/CATL6/CATLINKS6.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton9.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL7("https://files.example/PelneliaBrowse/CATEGORIES/CATL7/CATLINKS7.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    ' Worked example of the offset: RadioButton10 minus two gives CATL8, which
                    ' matches the folder and file number in the path.
                    If RadioButton10.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL8("https://files.example/PelneliaBrowse/CATEGORIES/CATL8/CATLINKS8.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton11.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL9("https://files.example/PelneliaBrowse/CATEGORIES/CATL9/CATLINKS9.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton12.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL10("https://files.example/PelneliaBrowse/CATEGORIES/CATL10/CATLINKS10.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton13.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL11("https://files.example/PelneliaBrowse/CATEGORIES/CATL11/CATLINKS11.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton14.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL12("https://files.example/PelneliaBrowse/CATEGORIES/CATL12/CATLINKS12.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton15.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL13("https://files.example/PelneliaBrowse/CATEGORIES/CATL13/CATLINKS13.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton16.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL14("https://files.example/PelneliaBrowse/CATEGORIES/CATL14/CATLINKS14.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton17.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL15("https://files.example/PelneliaBrowse/CATEGORIES/CATL15/CATLINKS15.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton18.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL16("https://files.example/PelneliaBrowse/CATEGORIES/CATL16/CATLINKS16.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    If RadioButton19.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL17("https://files.example/PelneliaBrowse/CATEGORIES/CATL17/CATLINKS17.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    ' This is the last block of the CATL range: RadioButton20 minus two gives
                    ' CATL18, the highest CATL loader used.
                    If RadioButton20.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCATL18("https://files.example/PelneliaBrowse/CATEGORIES/CATL18/CATLINKS18.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")

                    End If


                    ' RadioButton21 through RadioButton30 use the Cat loaders with an offset of
                    ' twenty, so RadioButton21 loads CAT1 and RadioButton30 loads CAT10. The file
                    ' name pattern also changes, from CATLINKSn to CATnLINKS.
                    If RadioButton21.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat1("https://files.example/PelneliaBrowse/CATEGORIES/CAT1/CAT1LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton22.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat2("https://files.example/PelneliaBrowse/CATEGORIES/CAT2/CAT2LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton23.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat3("https://files.example/PelneliaBrowse/CATEGORIES/CAT3/CAT3LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton24.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat4("https://files.example/PelneliaBrowse/CATEGORIES/CAT4/CAT4LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    ' Worked example: RadioButton25 minus twenty gives Cat5, whose file sits in
                    ' the CAT5 folder.
                    If RadioButton25.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat5("https://files.example/PelneliaBrowse/CATEGORIES/CAT5/CAT5LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton26.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat6("https://files.example/PelneliaBrowse/CATEGORIES/CAT6/CAT6LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton27.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat7("https://files.example/PelneliaBrowse/CATEGORIES/CAT7/CAT7LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton28.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat8("https://files.example/PelneliaBrowse/CATEGORIES/CAT8/CAT8LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton29.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat9("https://files.example/PelneliaBrowse/CATEGORIES/CAT9/CAT9LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    ' RadioButton30 is the last button that resets through radioOff. From here on,
                    ' every block uses radioOff2.
                    If RadioButton30.Checked = True Then
                        radioOff()
                        eraseLinks()
                        ReturnTextFromURLCat10("https://files.example/PelneliaBrowse/CATEGORIES/CAT10/CAT10LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    ' RadioButton31 through RadioButton60 form the CatB range with an offset of
                    ' thirty, so RadioButton31 loads CATB1 and RadioButton60 loads CATB30. All
                    ' thirty blocks reset through radioOff2 rather than radioOff.
                    If RadioButton31.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB1("https://files.example/PelneliaBrowse/CATEGORIES/CATB1/CATB1LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If


                    If RadioButton32.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB2("https://files.example/PelneliaBrowse/CATEGORIES/CATB2/CATB2LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If


                    If RadioButton33.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB3("https://files.example/PelneliaBrowse/CATEGORIES/CATB3/CATB3LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If


                    If RadioButton34.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB4("https://files.example/PelneliaBrowse/CATEGORIES/CATB4/CATB4LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton35.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB5("https://files.example/PelneliaBrowse/CATEGORIES/CATB5/CATB5LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton36.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB6("https://files.example/PelneliaBrowse/CATEGORIES/CATB6/CATB6LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton37.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB7("https://files.example/PelneliaBrowse/CATEGORIES/CATB7/CATB7LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton38.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB8("https://files.example/PelneliaBrowse/CATEGORIES/CATB8/CATB8LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton39.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB9("https://files.example/PelneliaBrowse/CATEGORIES/CATB9/CATB9LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton40.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB10("https://files.example/PelneliaBrowse/CATEGORIES/CATB10/CATB10LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton41.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB11("https://files.example/PelneliaBrowse/CATEGORIES/CATB11/CATB11LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton42.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB12("https://files.example/PelneliaBrowse/CATEGORIES/CATB12/CATB12LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton43.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB13("https://files.example/PelneliaBrowse/CATEGORIES/CATB13/CATB13LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton44.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB14("https://files.example/PelneliaBrowse/CATEGORIES/CATB14/CATB14LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    ' Worked example: RadioButton45 minus thirty gives CatB15, loaded from the
                    ' CATB15 folder.
                    If RadioButton45.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB15("https://files.example/PelneliaBrowse/CATEGORIES/CATB15/CATB15LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton46.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB16("https://files.example/PelneliaBrowse/CATEGORIES/CATB16/CATB16LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton47.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB17("https://files.example/PelneliaBrowse/CATEGORIES/CATB17/CATB17LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton48.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB18("https://files.example/PelneliaBrowse/CATEGORIES/CATB18/CATB18LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton49.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB19("https://files.example/PelneliaBrowse/CATEGORIES/CATB19/CATB19LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton50.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ' RadioButton50 minus thirty gives CatB20, which matches the CATB20 folder
                        ' and file name.
                        ReturnTextFromURLCatB20("https://files.example/PelneliaBrowse/CATEGORIES/CATB20/CATB20LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton51.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB21("https://files.example/PelneliaBrowse/CATEGORIES/CATB21/CATB21LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton52.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB22("https://files.example/PelneliaBrowse/CATEGORIES/CATB22/CATB22LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton53.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB23("https://files.example/PelneliaBrowse/CATEGORIES/CATB23/CATB23LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton54.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB24("https://files.example/PelneliaBrowse/CATEGORIES/CATB24/CATB24LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton55.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB25("https://files.example/PelneliaBrowse/CATEGORIES/CATB25/CATB25LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton56.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB26("https://files.example/PelneliaBrowse/CATEGORIES/CATB26/CATB26LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton57.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB27("https://files.example/PelneliaBrowse/CATEGORIES/CATB27/CATB27LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton58.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB28("https://files.example/PelneliaBrowse/CATEGORIES/CATB28/CATB28LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    If RadioButton59.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB29("https://files.example/PelneliaBrowse/CATEGORIES/CATB29/CATB29LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    ' RadioButton60 is the last test. Control then always continues to the fade,
                    ' whether or not any button was checked, so a Yes with nothing selected still
                    ' fades the form and switches to the web preview.
                    If RadioButton60.Checked = True Then
                        radioOff2()
                        eraseLinks()
                        ReturnTextFromURLCatB30("https://files.example/PelneliaBrowse/CATEGORIES/CATB30/CATB30LINKS.txt", False)
                        MsgBox("Links were added." & vbCr & "Los Enlaces fueron añadidos.", MsgBoxStyle.Information, "Pelnelia")
                    End If

                    ' Inner guard for the visual transition: an exception here is swallowed on its
                    ' own. It does not undo links already loaded above, but the remaining steps in
                    ' this Try are skipped.
                    Try
                        ' Fade-out counter in percent: i takes the values 90, 80 and so on down to
                        ' 10, nine steps in all, and the loop stops once i drops to 0. Opacity
                        ' therefore never reaches zero here, and at 50 ms per step the fade lasts
                        ' about 450 ms.
                        Dim i As Integer = 90
                        Do Until i < 10
                            ' The / operator yields a Double in Visual Basic even for Integer
                            ' operands, so 90 / 100 becomes 0.9 rather than 0.
                            Opacity = i / 100
                            ' Refresh repaints the form right away, because the sleep that follows
                            ' keeps this thread busy between steps.
                            Refresh()
                            ' CreatePic12 fades in step with this form using the same i, so both
                            ' reach 0.1 on the final step.
                            CreatePic12.Opacity = i / 100
                            CreatePic12.Refresh()
                            ' Thread.Sleep blocks the calling thread, so nothing else runs on it
                            ' during each pause of the fade.
                            Threading.Thread.Sleep(50)
                            i -= 10
                        Loop
                        ' Fade-in counter as a fraction: j starts at 0 and grows by 0.1 until it
                        ' exceeds 1.1. Because 0.1 is not exact in binary, the last step lands
                        ' near 1.1 rather than exactly on it. That gives roughly a dozen steps of
                        ' 100 ms, a little over a second in total.
                        Dim j As Double = 0.0
                        Do Until j > 1.1
                            ' This form starts its fade-in from fully transparent even though the
                            ' fade-out stopped at 0.1. CreatePic12 is not touched in this loop.
                            Opacity = j
                            Refresh()
                            Threading.Thread.Sleep(100)
                            j += 0.1
                        Loop
                        ' Opacity is set after the loop so the form ends fully opaque, wherever
                        ' the floating-point counter stopped.
                        Opacity = 100
                        ' CreatePic12 is hidden only after this form has faded back in, and it is
                        ' still at its last opacity of 0.1 when it disappears.
                        CreatePic12.Visible = False

                        ' Scan.currentcategory runs after the fade and before the panel switch,
                        ' even when no radio button was checked.
                        Scan.currentcategory()

                        ' Second network check: the first one was made before the downloads, which
                        ' can take minutes, so the connection is tested again before the web panel
                        ' is shown.
                        If My.Computer.Network.IsAvailable = True Then
                            ' WebPreviewDisplay is the one panel here made visible and docked to
                            ' Fill, and WebBrowser1 is shown with it.
                            WebPreviewDisplay.Visible = True
                            WebPreviewDisplay.Dock = DockStyle.Fill
                            WebBrowser1.Visible = True

                            ' Each other content panel is both hidden and set to DockStyle.None,
                            ' leaving WebPreviewDisplay as the only one of these docked to Fill. A
                            ' panel added to the form would need the same pair of lines here to be
                            ' cleared when the preview opens.
                            cmplayer1.Visible = False
                            cmplayer1.Dock = DockStyle.None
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
                            ' Reached only when the connection was present at the start but is
                            ' gone now. Unlike the other messages, this one is English-only and
                            ' uses the default MsgBox title.
                            MsgBox("No available Internet Detected" & vbCr & "Please Check Connectivity")
                            ' Visible is set True so the form stays on screen after the fade even
                            ' though the preview panel is not shown. The panels keep whatever
                            ' visibility they had before.
                            Visible = True
                        End If

                    Catch ex As Exception

                    End Try
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub


End Class
