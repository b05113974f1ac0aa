''' <summary>
''' Form that, on load, fills Label1 with a fixed German message thanking the user and asking for
''' feedback, and whose two link labels open a mail link and a web link.
''' </summary>
Public Class Info

    Public Sub New()
        MyBase.New()

        'Wird vom Windows Form-Designer benötigt.
        InitializeComponent()

        'Hinzufügen von Initialisierungen nach dem Aufruf von InitializeComponent()

    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ' Passing a mailto URI to Process.Start leaves the choice of program to the system's
        ' default mail handler.
        Process.Start("mailto:info@mustermann.example")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' The system's default browser opens this link.
        Process.Start("http://www.mustermann.example")
    End Sub

    Private Sub Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label1.Text = " Wir hoffen, dass wir Ihnen mit diesem Programm behilflich sein konnten, teilen Sie uns Ihre Erfahrung mit diesem Programm mit."
    End Sub
End Class
