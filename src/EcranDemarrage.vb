Public Class EcranDemarrage
    Private Sub EcranDemarrage_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' An empty title falls back to the assembly name, so the label never stays blank.
        If Not My.Application.Info.Title = "" Then             '--- Dans Project Properties > Application > Assembly Information > Title.

            ApplicationTitle.Text = My.Application.Info.Title  '--- Le titre de l'Assembly

        Else

            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)   '--- Le nom de l'Assembly

        End If


    End Sub

    Private Sub EcranDemarrage_MouseEnter(sender As Object, e As EventArgs) Handles MyBase.MouseEnter

        ' Hidden rather than closed, so this form is not disposed.
        Me.Hide()

        Fen_Saisie.Show()

    End Sub



End Class
