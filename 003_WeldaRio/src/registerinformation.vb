''' <summary>
''' The form fills its read-only fields from the licence snapshot that NodeVault loads, as soon as
''' the form is constructed. controllisans chooses the outcome: no snapshot, or a node key that
''' differs from this machine's, blanks every field through lisancetext. Inactive, expired and valid
''' snapshots all end in lisanscontrol, which copies the account and policy values into the
''' controls. The button opens the registration dialog, and the link label launches its own text as
''' a web address.
''' </summary>
Public Class registerinformation
    Sub New()

        ' Bu çağırış Windows Form Designer üçün lazımdır.
        InitializeComponent()
        ' This must run after InitializeComponent, because it writes into the controls which that
        ' call creates.
        controllisans()


        ' InitializeComponent() çağırışından sonra hər hansı əlavə tərtib kodunuzu bura əlavə edin.
    End Sub
    Public Sub controllisans()
        Try

            Dim snap As Foundation.Runtime.RuntimePacket = Foundation.Runtime.NodeVault.LoadSnapshot()
            If snap Is Nothing Then lisancetext() : Exit Sub
            ' Inactive and expired snapshots still reach lisanscontrol, so their details stay
            ' visible; only a missing snapshot or a node-key mismatch clears them.
            If Not snap.Active Then lisanscontrol() : Exit Sub
            If Not snap.Free AndAlso Foundation.Runtime.NodeVault.HasElapsed(snap.ValidUntil) Then lisanscontrol() : Exit Sub


            If Not Object.Equals(snap.NodeKey, Foundation.Runtime.NodeVault.GetNodeKey()) Then lisancetext() : Exit Sub

            Dim baslangic As DateTime = DateTime.Now
            Dim bitis As DateTime = snap.Policy.ValidUntil
            Dim farq As String = (bitis - baslangic).Days.ToString
            lisanscontrol()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub registerinformation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub

    Sub lisancetext()
        Try
            txtid.Text = ""
            txtmueise.Text = ""
            txtsahibkar.Text = ""
            txttel.Text = ""
            txtqeydtarix.Text = ""
            txtlisenziyasay.Text = ""
            txtistifadeciad.Text = ""
            txtunvan.Text = ""
            txtqeyler.Text = ""
            HyperlinkLabelControl1.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    Sub lisanscontrol()
        Try
            ' The snapshot is loaded again here rather than passed in, so this method can be
            ' called on its own; any exception from reading it ends in the message box below.
            Dim snap As Foundation.Runtime.RuntimePacket = Foundation.Runtime.NodeVault.LoadSnapshot()
            Dim baslangic As DateTime = Foundation.Runtime.NodeVault.Now
            Dim bitis As DateTime = snap.Policy.ValidUntil
            Dim farq As String = (bitis - baslangic).Days.ToString
            Dim kodvers As String = snap.Account.CreateUserId.Value
            txtid.Text = snap.Account.Id
            txtmueise.Text = snap.Account.Title
            txtsahibkar.Text = snap.Account.CustromerName
            txttel.Text = snap.Account.PhoneNumber
            txtqeydtarix.Text = snap.Account.CreateTime.Value
            txtlisenziyasay.Text = snap.Account.SeatCount
            CheckEdit1.Checked = snap.Account.AyliqOdenisli
            txtistifadeciad.Text = snap.Account.Email
            txtunvan.Text = snap.Account.Note
            txtqeyler.Text = snap.Account.DetailNote
            ' The policy's Note2 becomes the link text, which the click handler later treats as
            ' the address to open.
            HyperlinkLabelControl1.Text = snap.Policy.Note2
            CheckEdit1.Checked = snap.Account.AyliqOdenisli
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            register.ShowDialog()
            register.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl1.Click

        Dim url As String = HyperlinkLabelControl1.Text.Trim()
        ' Only absolute, well-formed addresses are started, so the empty text left by lisancetext
        ' makes a click do nothing.
        If Uri.IsWellFormedUriString(url, UriKind.Absolute) Then
            Try
                System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo(url) With {.UseShellExecute = True})
            Catch ex As Exception
                MessageBox.Show("Sayta qoşulmaq mümkün olmadı.")
            End Try
        End If
    End Sub

End Class
