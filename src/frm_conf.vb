''' <summary>
''' Loads preset configuration text from files under a relative "conf" folder and can pass the
''' edited text on through global_data. Menu handlers each call open_file with a fixed path and show
''' the result in txt_conf. file_conf maps a key string to the same kind of path and returns the
''' text without displaying it. open_file reads txt_conf before it tries the file, so a failed read
''' gives back whatever the text box already holds. Sending asks for confirmation, copies
''' txt_conf.Text into global_data and closes the form, while the return item closes it without
''' copying.
''' </summary>
Public Class frm_conf
    ''' <summary>
    ''' Returns the file text for a recognised key, with no side effect on txt_conf. If the key
    ''' matches but the read fails, the result is the current text box content, not file text.
    ''' </summary>
    Public Function file_conf(ByVal arg As String) As String
        ' The integer 0 converts implicitly to the string "0". That string is what comes back when
        ' arg matches no case, so callers can get "0" rather than an empty string.
        Dim data As String = 0

        ' Only the exact keys listed below load anything. The r2 and r2_mfc5c keys map one-to-one
        ' onto files of the same name in the r2 and r2mfc5c folders.
        Select Case arg
            Case "cb3000_e1_r2_16fxo"
                data = open_file("conf\r2\cb3000_e1_r2_16fxo.txt")
            Case "cb3000_e1_r2_30fxo"
                data = open_file("conf\r2\cb3000_e1_r2_30fxo.txt")
            Case "cb3000_e1_r2_16fxs"
                data = open_file("conf\r2\cb3000_e1_r2_16fxs.txt")
            Case "cb3000_e1_r2_30fxs"
                data = open_file("conf\r2\cb3000_e1_r2_30fxs.txt")
            Case "cb3000_e1_r2_16fxo_16fxs"
                data = open_file("conf\r2\cb3000_e1_r2_16fxo_16fxs.txt")
            Case "cb3000_e1_r2_4fxo_26fxs"
                data = open_file("conf\r2\cb3000_e1_r2_4fxo_26fxs.txt")
            Case "cb3000_e1_r2_mfc5c_16fxo"
                data = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_16fxo.txt")
            Case "cb3000_e1_r2_mfc5c_30fxo"
                data = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_30fxo.txt")
            Case "cb3000_e1_r2_mfc5c_16fxs"
                data = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_16fxs.txt")
            Case "cb3000_e1_r2_mfc5c_30fxs"
                data = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_30fxs.txt")
            Case "cb3000_e1_r2_mfc5c_16fxo_16fxs"
                data = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_16fxo_16fxs.txt")
            Case "cb3000_e1_r2_mfc5c_4fxo_26fxs"
                data = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_4fxo_26fxs.txt")
            ' For tdmoe keys the "fxo_fxs_conf" part of the key is dropped from the file name. For
            ' example, "cb3000_tdmoe_fxo_fxs_conf_16fxo" reads
            ' tdmoe-fx\cb3000_tdmoe_conf_16fxo.txt.
            Case "cb3000_tdmoe_fxo_fxs_conf_16fxo"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_16fxo.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_32fxo"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_32fxo.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_64fxo"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_64fxo.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_16fxs"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_16fxs.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_32fxs"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_32fxs.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_64fxs"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_64fxs.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_16fxo_16fxs"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_16fxo_16fxs.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_32fxo_32fxs"
                data = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_32fxo_32fxs.txt")
            Case "cb3000_tdmoe_fxo_fxs_conf_32fxo"

            Case "cb3000_tdmoe_fxo_fxs_conf_32fxs"

            ' Reads the same file as the mnu_tdmoe_e1_r2 handler, so both routes give identical
            ' text.
            Case "cb3000_tdmoe_e1_conf"
                data = open_file("conf\tdmoe\tdmoe-e1\cb3000_tdmoe_conf_tdmoe-e1_r2.txt")

        End Select
        ' Holds either the file text, the text box text after a failed read, or "0" for an unknown
        ' key.
        Return data
    End Function

    ''' <summary>
    ''' A relative path like "conf\r2\..." resolves against the process's current working directory,
    ''' so the conf folder must sit there for any read to succeed.
    ''' </summary>
    Public Function open_file(ByVal path As String) As String
        Dim arq As String = txt_conf.Text
        Dim st As IO.StreamReader
        ' The catch takes every exception type, so any failure to open or read shows the same
        ' message.
        Try
            ' StreamReader with only a path reads as UTF-8 by default and switches if the file
            ' starts with a byte order mark.
            st = New IO.StreamReader(path)
            ' The whole file is read at once, so large files are held in memory as one string.
            arq = st.ReadToEnd()
            st.Close()
        Catch ex As Exception
            ' After the message, the initial value of arq is returned: the text box's own text, so the
            ' text box keeps what it had.
            MsgBox("Arquivo não existe")
        End Try

        ' On success this is the file content. On failure it is the earlier text box content, so
        ' assigning it back to txt_conf leaves the box as it was.
        Return arq
    End Function

    ''' <summary>
    ''' Each menu handler follows the same pattern: read one fixed file and replace the whole text
    ''' box content with it. Any edits the user typed are lost on a successful load.
    ''' </summary>
    Private Sub mnu_r2_16fxo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_16fxo.Click
        txt_conf.Text = open_file("conf\r2\cb3000_e1_r2_16fxo.txt")
    End Sub

    Private Sub mnu_r2_30fxo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_30fxo.Click
        txt_conf.Text = open_file("conf\r2\cb3000_e1_r2_30fxo.txt")
    End Sub

    Private Sub mnu_r2_16fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_16fxs.Click
        txt_conf.Text = open_file("conf\r2\cb3000_e1_r2_16fxs.txt")
    End Sub

    Private Sub mnu_r2_30fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_30fxs.Click
        txt_conf.Text = open_file("conf\r2\cb3000_e1_r2_30fxs.txt")
    End Sub

    Private Sub mnu_r2_16fxo_16fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_16fxo_16fxs.Click
        txt_conf.Text = open_file("conf\r2\cb3000_e1_r2_16fxo_16fxs.txt")
    End Sub

    Private Sub mnu_r2_4fxo_26fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_4fxo_26fxs.Click
        txt_conf.Text = open_file("conf\r2\cb3000_e1_r2_4fxo_26fxs.txt")
    End Sub

    ''' <summary>
    ''' The mfc5c handlers read from the r2mfc5c folder, matching the file_conf keys that contain
    ''' "mfc5c".
    ''' </summary>
    Private Sub mnu_r2_mfc5c_16fxo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_mfc5c_16fxo.Click
        txt_conf.Text = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_16fxo.txt")
    End Sub

    Private Sub mnu_r2_mfc5c_30fxo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_mfc5c_30fxo.Click
        txt_conf.Text = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_30fxo.txt")
    End Sub

    Private Sub mnu_r2_mfc5c_16fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_mfc5c_16fxs.Click
        txt_conf.Text = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_16fxs.txt")
    End Sub

    Private Sub mnu_r2_mfc5c_30fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_mfc5c_30fxs.Click
        txt_conf.Text = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_30fxs.txt")
    End Sub

    Private Sub mnu_r2_mfc5c_16fxo_16fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_mfc5c_16fxo_16fxs.Click
        txt_conf.Text = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_16fxo_16fxs.txt")
    End Sub

    Private Sub mnu_r2_mfc5c_4fxo_26fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_r2_mfc5c_4fxo_26fxs.Click
        txt_conf.Text = open_file("conf\r2mfc5c\cb3000_e1_r2_mfc5c_4fxo_26fxs.txt")
    End Sub

    ''' <summary>
    ''' These handlers read from the tdmoe-fx folder and use the same file names as the tdmoe
    ''' file_conf keys.
    ''' </summary>
    Private Sub mnu_tdmoe_fxo_fxs_32fxo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_32fxo.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_32fxo.txt")
    End Sub

    Private Sub mnu_tdmoe_fxo_fxs_64fxo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_64fxo.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_64fxo.txt")
    End Sub

    Private Sub mnu_tdmoe_fxo_fxs_32fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_32fxs.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_32fxs.txt")
    End Sub

    Private Sub mnu_tdmoe_fxo_fxs_64fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_64fxs.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_64fxs.txt")
    End Sub

    Private Sub mnu_tdmoe_fxo_fxs_16fxo_16fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_16fxo_16fxs.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_16fxo_16fxs.txt")
    End Sub

    Private Sub mnu_tdmoe_fxo_fxs_32fxo_32fxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_32fxo_32fxs.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-fx\cb3000_tdmoe_conf_32fxo_32fxs.txt")
    End Sub

    ''' <summary>
    ''' The tdmoe-e1+fxo_fxs folder is reached only through menu handlers like this one. No
    ''' file_conf key points into it.
    ''' </summary>
    Private Sub mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-e1+fxo_fxs\cb3000_tdmoe_conf_e1_r2_32fxo.txt")
    End Sub

    Private Sub mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-e1+fxo_fxs\cb3000_tdmoe_conf_e1_r2_32fxs.txt")
    End Sub

    Private Sub mnu_tdmoe_e1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_e1.Click

    End Sub

    ''' <summary>
    ''' Closes without writing global_data, so the text shown here is not passed on.
    ''' </summary>
    Private Sub mnu_retorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_retorna.Click
        Me.Close()

    End Sub

    Private Sub mnu_envia_conf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_envia_conf.Click
        Dim btn As MsgBoxResult
        ' Or combines the two style flags, giving Yes and No buttons with a question icon.
        btn = MsgBox("Enviar as configurações?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
        If btn = MsgBoxResult.Yes Then
            ' The text is copied before Close so the value is already set when the form goes away.
            ' Whatever is in the box, loaded or hand-edited, is what gets sent.
            global_data = txt_conf.Text
            Me.Close()
        Else
            ' Choosing No only shows this notice. The form stays open and the text is kept for
            ' more editing.
            MsgBox("Não enviado!")
        End If
    End Sub

    ''' <summary>
    ''' The ISDN variants live in the same folder as the E1 R2 plus FXO/FXS files and differ only by
    ''' "isdn" in the file name.
    ''' </summary>
    Private Sub mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-e1+fxo_fxs\cb3000_tdmoe_conf_e1_isdn_32fxo.txt")
    End Sub

    Private Sub mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-e1+fxo_fxs\cb3000_tdmoe_conf_e1_isdn_32fxs.txt")
    End Sub

    ''' <summary>
    ''' Loads the same file that file_conf returns for the key "cb3000_tdmoe_e1_conf".
    ''' </summary>
    Private Sub mnu_tdmoe_e1_r2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_e1_r2.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-e1\cb3000_tdmoe_conf_tdmoe-e1_r2.txt")
    End Sub

    ''' <summary>
    ''' This ISDN file has no matching file_conf key, so it can only be loaded from this menu item.
    ''' </summary>
    Private Sub mnu_tdmoe_e1_isdn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_tdmoe_e1_isdn.Click
        txt_conf.Text = open_file("conf\tdmoe\tdmoe-e1\cb3000_tdmoe_conf_tdmoe-e1_isdn.txt")
    End Sub
End Class
