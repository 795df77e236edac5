' Two click handlers each reset one block of thirteen saved sound selections. Each handler blanks
' consecutive soundsel settings, persists them, empties thirteen list boxes and confirms with a
' message box. The first handler covers soundsel53 to soundsel65 with ListBoxA3 to ListBoxM3, and
' the second covers soundsel66 to soundsel78 with ListBoxN3 to ListBoxZ3.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Public Sub Button188_Click(sender As System.Object, e As System.EventArgs) Handles SoundsResetAM3.Click

        My.Settings.soundsel53 = ""
        My.Settings.soundsel54 = ""
        My.Settings.soundsel55 = ""
        My.Settings.soundsel56 = ""
        My.Settings.soundsel57 = ""
        My.Settings.soundsel58 = ""
        My.Settings.soundsel59 = ""
        My.Settings.soundsel60 = ""
        My.Settings.soundsel61 = ""
        My.Settings.soundsel62 = ""
        My.Settings.soundsel63 = ""
        My.Settings.soundsel64 = ""
        My.Settings.soundsel65 = ""
        ' Here Save runs before the list boxes are cleared, while the second handler saves
        ' afterwards; in both, the blanked values are stored before the message appears.
        My.Settings.Save()

        ListBoxA3.Items.Clear()
        ListBoxB3.Items.Clear()
        ListBoxC3.Items.Clear()
        ListBoxD3.Items.Clear()
        ListBoxE3.Items.Clear()
        ListBoxF3.Items.Clear()
        ListBoxG3.Items.Clear()
        ListBoxH3.Items.Clear()
        ListBoxI3.Items.Clear()
        ListBoxJ3.Items.Clear()
        ListBoxK3.Items.Clear()
        ListBoxL3.Items.Clear()
        ListBoxM3.Items.Clear()

        ' vbCr puts the English and Spanish words on separate lines of the message.
        MsgBox("Reseted" + vbCr + "Reseteado", MsgBoxStyle.Information, "Pelnelia")

    End Sub


    Public Sub Button173_Click(sender As System.Object, e As System.EventArgs) Handles SoundsResetNZ3.Click

        My.Settings.soundsel66 = ""
        My.Settings.soundsel67 = ""
        My.Settings.soundsel68 = ""
        My.Settings.soundsel69 = ""
        My.Settings.soundsel70 = ""
        My.Settings.soundsel71 = ""
        My.Settings.soundsel72 = ""
        My.Settings.soundsel73 = ""
        My.Settings.soundsel74 = ""
        My.Settings.soundsel75 = ""
        My.Settings.soundsel76 = ""
        My.Settings.soundsel77 = ""
        My.Settings.soundsel78 = ""

        ListBoxN3.Items.Clear()
        ListBoxO3.Items.Clear()
        ListBoxP3.Items.Clear()
        ListBoxQ3.Items.Clear()
        ListBoxR3.Items.Clear()
        ListBoxS3.Items.Clear()
        ListBoxT3.Items.Clear()
        ListBoxU3.Items.Clear()
        ListBoxV3.Items.Clear()
        ListBoxW3.Items.Clear()
        ListBoxX3.Items.Clear()
        ListBoxY3.Items.Clear()
        ListBoxZ3.Items.Clear()

        ' Saving after the clears means that if a clear throws, the blanked settings stay in
        ' memory but are not written.
        My.Settings.Save()
        MsgBox("Reseted" + vbCr + "Reseteado", MsgBoxStyle.Information, "Pelnelia")

    End Sub

End Class
