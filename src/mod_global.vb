''' <summary>
''' Starts the program with frm_conf as its window. What "Envia Conf" hands on through global_data is
''' written to standard output once the window has closed: a stand-in for the link to the CB3000 unit,
''' a device that is not part of this code.
''' </summary>
Module mod_global
    Public global_data As String

    Sub Main()
        Application.Run(New frm_conf)
        Console.Write(global_data)
    End Sub
End Module
