''' <summary>
''' The jobs of frm_conf, driven as a user drives them: menu items clicked, message boxes answered.
''' </summary>
Public Class frm_conf_tests
    ''' <summary>
    ''' Passing only Yes means exactly one box is expected: the confirmation that "Envia Conf"
    ''' opens.
    ''' </summary>
    <Fact>
    Public Sub envia_conf_yes_hands_the_text_on_and_closes()
        Dim frm As frm_conf = envia_conf("linha 1" & vbCrLf & "linha 2", DialogResult.Yes)
        Assert.Equal("linha 1" & vbCrLf & "linha 2", global_data)
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub envia_conf_no_keeps_the_form_and_global_data()
        ' No declines the send, and the second answer, OK, closes the one further box that the
        ' test expects to follow.
        Dim frm As frm_conf = envia_conf("em edição", DialogResult.No, DialogResult.OK)
        Assert.Equal("anterior", global_data)
        Assert.True(frm.Visible)
        Assert.Equal("em edição", frm.txt_conf.Text)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Types the text into a new frm_conf and clicks "Envia Conf", giving the answers to the boxes that open.
    ''' </summary>
    Private Shared Function envia_conf(ByVal text As String, ByVal ParamArray answers() As DialogResult) As frm_conf
        ' A known prior value lets the tests tell whether the click overwrote global_data.
        global_data = "anterior"
        Dim frm As New frm_conf
        frm.Show()
        frm.txt_conf.Text = text
        ' The answerer must be running before the click, because the click blocks until the modal
        ' box it opens is answered.
        Using boxes As New answerer(answers)
            frm.mnu_envia_conf.PerformClick()
            ' Zero left means every answer given was used, so the click opened at least as many
            ' modal boxes as answers were supplied.
            Assert.Equal(0, boxes.left)
        End Using
        Return frm
    End Function

    <Fact>
    Public Sub retorna_closes_and_leaves_global_data()
        global_data = "anterior"
        Dim frm As New frm_conf
        frm.Show()
        frm.txt_conf.Text = "não enviar"
        frm.mnu_retorna.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal("anterior", global_data)
    End Sub

    <Fact>
    Public Sub each_sample_item_loads_its_own_sample()
        Dim frm As New frm_conf
        frm.Show()
        Dim items As New Dictionary(Of ToolStripMenuItem, String)
        samples(frm.mnu_CB3000E1, Nothing, items)
        samples(frm.mnu_CB3000TDMoE, Nothing, items)
        ' The two menus together must hold 24 leaf items, and each of them must load a sample.
        Assert.Equal(24, items.Count)
        For Each item In items
            frm.txt_conf.Text = ""
            Using boxes As New answerer(DialogResult.OK)
                item.Key.PerformClick()
            End Using
            ' Only the first line is compared, so each sample must begin with its own menu path,
            ' such as "A - B - C" for leaf C under B under A.
            Assert.Equal(item.Value, New IO.StringReader(frm.txt_conf.Text).ReadLine())
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub missing_sample_shows_the_message_and_keeps_the_text()
        Dim frm As New frm_conf
        frm.Show()
        frm.txt_conf.Text = "texto do técnico"
        Dim here As String = Environment.CurrentDirectory
        ' Moving to the temp folder makes the relative "conf" lookup fail, so the click has to
        ' show a message that is answered with OK.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Using boxes As New answerer(DialogResult.OK)
                frm.mnu_r2_16fxo.PerformClick()
                Assert.Equal(0, boxes.left)
            End Using
        Finally
            ' The working directory is restored even on failure, because the other tests read
            ' samples relative to it.
            Environment.CurrentDirectory = here
        End Try
        Assert.Equal("texto do técnico", frm.txt_conf.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub file_conf_returns_the_named_sample()
        Dim frm As New frm_conf
        Assert.Equal(sample("r2", "cb3000_e1_r2_30fxs.txt"), frm.file_conf("cb3000_e1_r2_30fxs"))
        Assert.Equal(sample("r2mfc5c", "cb3000_e1_r2_mfc5c_16fxo_16fxs.txt"), frm.file_conf("cb3000_e1_r2_mfc5c_16fxo_16fxs"))
        Assert.Equal(sample("tdmoe", "tdmoe-fx", "cb3000_tdmoe_conf_16fxo.txt"), frm.file_conf("cb3000_tdmoe_fxo_fxs_conf_16fxo"))
        Assert.Equal(sample("tdmoe", "tdmoe-e1", "cb3000_tdmoe_conf_tdmoe-e1_r2.txt"), frm.file_conf("cb3000_tdmoe_e1_conf"))
        ' An unknown name gives "0" instead of file text.
        Assert.Equal("0", frm.file_conf("x"))
    End Sub

    Private Shared Function sample(ByVal ParamArray path() As String) As String
        ' The samples are read relative to the working directory, under conf plus the given
        ' subfolders.
        Return IO.File.ReadAllText(IO.Path.Combine("conf", IO.Path.Combine(path)))
    End Function

    ''' <summary>
    ''' Gathers the items that load a sample (those with no submenu), each with its menu path.
    ''' </summary>
    Private Shared Sub samples(ByVal item As ToolStripMenuItem, ByVal path As String, ByVal found As Dictionary(Of ToolStripMenuItem, String))
        ' The root item starts the path, and each level adds " - " and its own text.
        path = If(path Is Nothing, item.Text, path & " - " & item.Text)
        ' Only items with no submenu load a sample, so only they are recorded.
        If item.DropDownItems.Count = 0 Then found.Add(item, path)
        For Each child As ToolStripMenuItem In item.DropDownItems
            samples(child, path, found)
        Next
    End Sub
End Class

''' <summary>
''' Answers the message boxes that open while it lives, in order, as a user would, on the UI thread.
''' </summary>
Friend Class answerer
    Implements IDisposable

    Private ReadOnly pending As Queue(Of DialogResult)
    ''' <summary>
    ''' The timer ticks every 100 ms on the UI thread, so it still runs while a modal loop blocks
    ''' the click.
    ''' </summary>
    Private ReadOnly tmr As New Timer With {.Interval = 100}
    ''' <summary>
    ''' A box that has been answered can stay in OpenForms until it closes, so it is remembered to
    ''' avoid spending a second answer on it.
    ''' </summary>
    Private answered As Form

    Public Sub New(ByVal ParamArray answers() As DialogResult)
        pending = New Queue(Of DialogResult)(answers)
        AddHandler tmr.Tick, AddressOf tick
        tmr.Start()
    End Sub

    ''' <summary>The answers not yet given.</summary>
    Public ReadOnly Property left As Integer
        Get
            Return pending.Count
        End Get
    End Property

    Private Sub tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f IsNot answered AndAlso pending.Count > 0 Then
                answered = f
                ' Setting DialogResult closes the modal form with the next queued answer, and only
                ' one answer is given per tick.
                f.DialogResult = pending.Dequeue()
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopping the timer ensures that boxes opened afterwards are not answered.
        tmr.Dispose()
    End Sub
End Class
