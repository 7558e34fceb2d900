''' <summary>
''' Boîte "A propos" : nom et version du programme, et un bouton pour la fermer.
''' </summary>
Public Class Apropos
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNom As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    ''' <summary>
    ''' Acts as both accept and cancel button, so Enter and Escape both close with DialogResult.OK.
    ''' </summary>
    Friend WithEvents BoutonOK As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LabelNom = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.BoutonOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.LabelNom.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelNom.Location = New System.Drawing.Point(12, 12)
        Me.LabelNom.Size = New System.Drawing.Size(300, 28)
        Me.LabelVersion.Location = New System.Drawing.Point(12, 48)
        Me.LabelVersion.Size = New System.Drawing.Size(300, 20)
        Me.BoutonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BoutonOK.Location = New System.Drawing.Point(237, 80)
        Me.BoutonOK.Size = New System.Drawing.Size(75, 25)
        Me.BoutonOK.Text = "OK"
        Me.AcceptButton = Me.BoutonOK
        Me.CancelButton = Me.BoutonOK
        Me.ClientSize = New System.Drawing.Size(324, 117)
        Me.Controls.Add(Me.LabelNom)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.BoutonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A propos"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Fills both labels on load from the assembly information, so no name or version is typed in.
    ''' </summary>
    Private Sub Apropos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelNom.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
