Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedItem = "NRJ" Then
            AxWindowsMediaPlayer1.URL = "http://broadcast.infomaniak.net/nrjbe-high.mp3"
        ElseIf ComboBox1.SelectedItem = "FunRadio" Then
            AxWindowsMediaPlayer1.URL = "http://streaming.radio.funradio.fr:80/fun-1-44-128"
        ElseIf ComboBox1.SelectedItem = "SkyRock" Then
            AxWindowsMediaPlayer1.URL = "mms://VIPMMS9.YACAST.NET/ENCODERSKYROCK"
        ElseIf ComboBox1.SelectedItem = "Nostalgie" Then
            AxWindowsMediaPlayer1.URL = "http://mp3.live.tv-radio.com/nostalgie/all/nos_113812.mp3"
        ElseIf ComboBox1.SelectedItem = "Rire&chanson" Then
            AxWindowsMediaPlayer1.URL = "http://mp3.live.tv-radio.com/rire_100_sketches/all/rir_152805.mp3"
        End If
    End Sub

    Private Sub OuvrireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrireToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            AxWindowsMediaPlayer1.URL = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        End
    End Sub

    Private Sub FullscreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullscreenToolStripMenuItem.Click
        If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            AxWindowsMediaPlayer1.fullScreen = True
        End If
    End Sub

    Private Sub MiniMediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiniMediaToolStripMenuItem.Click
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox2.SelectedItem = "Promises" Then
            AxWindowsMediaPlayer1.URL = "http://a.tumblr.com/tumblr_lrqjd96Mnu1r1ofldo1_r1.mp3"
        ElseIf ComboBox2.SelectedItem = "Scary Monsters" Then
            AxWindowsMediaPlayer1.URL = "http://www.theelectrohouse.com/wp-content/uploads/2010/11/Scary-Monsters-and-Nice-Sprites.mp3"
        ElseIf ComboBox2.SelectedItem = "BANGARANG" Then
            AxWindowsMediaPlayer1.URL = "http://www.electro-drops.fr/wp-content/uploads/2011/12/3194648_Bangarang_feat__Sirah_Original_Mix.mp3"
        ElseIf ComboBox2.SelectedItem = "Firsts of the Years" Then
            AxWindowsMediaPlayer1.URL = "http://theworstguy.com/wp-content/uploads/2011/07/01-First-of-the-Year-Equinox.mp3"
        ElseIf ComboBox2.SelectedItem = "Feeling so blue" Then
            AxWindowsMediaPlayer1.URL = "http://soundcloud.com/exemple-utilisateur/michael-mind-project-feeling/download"
        ElseIf ComboBox2.SelectedItem = "Pursuit of happiness" Then
            AxWindowsMediaPlayer1.URL = "http://fridaymixtape.net/mixtape/songs/Pursuit-of-Happiness.mp3"
        ElseIf ComboBox2.SelectedItem = "Work hard play hard" Then
            AxWindowsMediaPlayer1.URL = "http://applecura.com/wp-content/uploads/2012/06/8786.mp3"
        ElseIf ComboBox2.SelectedItem = "Alphabeat" Then
            AxWindowsMediaPlayer1.URL = "http://tegos.ru/new/mp3_full/David_Guetta_-_The_Alphabeat.mp3"
        ElseIf ComboBox2.SelectedItem = "Lunar" Then
            AxWindowsMediaPlayer1.URL = "http://bigtimebeats.com/wp-content/uploads/Lunar-Original-Mix-David-Guetta-Afrojack-BIGTIMEBEATS.com_.mp3"
        ElseIf ComboBox2.SelectedItem = "Ma chérie" Then
            AxWindowsMediaPlayer1.URL = "http://mp3.mp3ray.ru/58.__Dj_Antoine_Feat._The_Beat_Shakers_-_Ma_Cherie_(Dj_Antoine_Vs._Mad_Mark_2k12_Radio_Edit)__[mp3ray.ru].mp3"
        ElseIf ComboBox2.SelectedItem = "Balada boa" Then
            AxWindowsMediaPlayer1.URL = "http://thefilefox.com/adata/6525.mp3"
        End If


    End Sub



    Private Sub AideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem.Click
        Form3.Show()
        Me.Close()
    End Sub
End Class
