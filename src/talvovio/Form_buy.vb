Imports System.IO
Imports System.Management

Namespace talvovio
Public Class Form_buy
    ''' <summary>
    ''' Reads every processor through WMI (Win32_Processor) and shows its ID, manufacturer and
    ''' device ID in TextBox1, which Button1_Click later reads as its input. Each processor's first
    ''' line assigns rather than appends, so on a machine reporting several processors only the last
    ''' one's values remain in the box.
    ''' </summary>
    Private Sub btn_checkSerial_Click(sender As Object, e As EventArgs) Handles btn_checkSerial.Click
        TextBox1.Text = ""
        Try
            Dim query As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_Processor")
            For Each part As ManagementObject In query.Get()
                TextBox1.Text = "ProcessorID: " & part("ProcessorID").ToString()
                TextBox1.Text = TextBox1.Text & vbCrLf & "Manufacturer: " & part("Manufacturer").ToString()
                TextBox1.Text = TextBox1.Text & vbCrLf & "DeviceID: " & part("DeviceID").ToString
            Next
        Catch ex As Exception
            ' Any WMI or property failure, such as ToString on a property that comes back as
            ' Nothing, lands here; after the message, End stops the whole application, not just
            ' this form.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error!")
            End
        End Try
    End Sub

    ''' <summary>
    ''' Turns the processor text currently in TextBox1 and the number typed in TextBox_code into an
    ''' activation string via Encryption.MakePassword. TextBox_code must hold a whole number, since
    ''' Integer.Parse throws on empty or non-numeric text.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim pass As String = TextBox1.Text
        TextBox_acti.Text = Encryption.MakePassword(pass, Integer.Parse(TextBox_code.Text))
    End Sub

    ''' <summary>
    ''' Lists every disk drive in TextBox_disk and, separately, only those whose trimmed Caption is
    ''' exactly "USB Device" in TextBox_onlydongle. The comparison is case-sensitive, so a caption
    ''' such as "USB device" goes only to the full list.
    ''' </summary>
    Private Sub Button_disk_Click(sender As Object, e As EventArgs) Handles Button_disk.Click
        TextBox_disk.Text = ""
        TextBox_onlydongle.Text = ""
        Try
            Dim query As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_DiskDrive")
            For Each part As ManagementObject In query.Get()
                If part("Caption").ToString().Trim() = "USB Device" Then
                    ' Each entry starts with a line break and a dashed separator, so both boxes
                    ' begin with a blank line and drives are visually split; fields are trimmed
                    ' because WMI values can carry padding.
                    TextBox_onlydongle.Text = (TextBox_onlydongle.Text & vbCrLf & "------------" & vbCrLf & "SerialNumber: " & part("SerialNumber").ToString().Trim())
                    TextBox_onlydongle.Text = (TextBox_onlydongle.Text & vbCrLf & "Caption: " & part("Caption").ToString().Trim())
                    TextBox_onlydongle.Text = (TextBox_onlydongle.Text & vbCrLf & "Description: " & part("Description").ToString().Trim())
                    TextBox_onlydongle.Text = (TextBox_onlydongle.Text & vbCrLf & "DeviceID: " & part("DeviceID").ToString().Trim())
                    TextBox_onlydongle.Text = (TextBox_onlydongle.Text & vbCrLf & "Model: " & part("Model").ToString().Trim())
                    TextBox_onlydongle.Text = (TextBox_onlydongle.Text & vbCrLf & "Name: " & part("Name").ToString().Trim())
                    TextBox_onlydongle.Text = (TextBox_onlydongle.Text & vbCrLf & "Signature: " & part("Signature").ToString().Trim())
                End If

                ' Runs for every drive, including the ones already copied into the USB-only box
                ' above.
                TextBox_disk.Text = (TextBox_disk.Text & vbCrLf & "------------" & vbCrLf & "SerialNumber: " & part("SerialNumber").ToString().Trim())
                TextBox_disk.Text = (TextBox_disk.Text & vbCrLf & "Caption: " & part("Caption").ToString().Trim())
                TextBox_disk.Text = (TextBox_disk.Text & vbCrLf & "Description: " & part("Description").ToString().Trim())
                TextBox_disk.Text = (TextBox_disk.Text & vbCrLf & "DeviceID: " & part("DeviceID").ToString().Trim())
                TextBox_disk.Text = (TextBox_disk.Text & vbCrLf & "Model: " & part("Model").ToString().Trim())
                TextBox_disk.Text = (TextBox_disk.Text & vbCrLf & "Name: " & part("Name").ToString().Trim())
                TextBox_disk.Text = (TextBox_disk.Text & vbCrLf & "Signature: " & part("Signature").ToString().Trim())
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error!")
            End
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for USB controllers, but entries have no separator line, so consecutive
    ''' controllers run together three lines at a time.
    ''' </summary>
    Private Sub Button_usb_Click(sender As Object, e As EventArgs) Handles Button_usb.Click
        TextBox_usb.Text = ""
        Try
            Dim query As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_USBController")

            For Each part As ManagementObject In query.Get()
                TextBox_usb.Text = (TextBox_usb.Text & vbCrLf & "Caption: " & part("Caption").ToString().Trim())
                TextBox_usb.Text = (TextBox_usb.Text & vbCrLf & "DeviceID: " & part("DeviceID").ToString().Trim())
                TextBox_usb.Text = (TextBox_usb.Text & vbCrLf & "Manufacturer: " & part("Manufacturer").ToString().Trim())
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error!")
            End
        End Try
    End Sub

    Private Sub TextBox_code_TextChanged(sender As Object, e As EventArgs) Handles TextBox_code.TextChanged

    End Sub

    ''' <summary>
    ''' Starts the six registration fields empty each time the form loads, whatever the designer put
    ''' in them.
    ''' </summary>
    Private Sub Form_buy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tx_name.Text = ""
        tx_email.Text = ""
        tx_emailPaypal.Text = ""
        tx_country.Text = ""
        tx_city.Text = ""
        tx_address.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Chr(10) in the message below gives plain line feeds between the lines of the instruction
        ' text.
        Clipboard.SetText("payments@vendor.example")
        MsgBox("email address: " & Chr(10) & " payments@vendor.example" & Chr(10) & "has been copied to clipboard" & Chr(10) & "Open your paypal and Use Ctrl + V to paste it in paypal")
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Clipboard.SetText("payments@vendor.example")
        Dim web As New WebBrowser()
        ' Passing True opens the payment site in a separate browser window; the WebBrowser object
        ' itself is never added to the form.
        web.Navigate("http://www.paypal.com", True)
    End Sub

    ''' <summary>
    ''' Encrypts a string with Simple3Des under a fixed key; Button_register_online_Click uses it to
    ''' turn the registration record into the file contents.
    ''' </summary>
    Public Function enc(ss As String) As String
        Dim coder As Simple3Des = New Simple3Des("<ENCRYPTION_KEY>")
        Dim tmp As String = ""
        tmp = coder.EncryptData(ss)
        Return tmp
    End Function
    ''' <summary>
    ''' On any decryption failure this returns the exception's message text in place of the
    ''' plaintext, so callers receive a string either way.
    ''' </summary>
    Public Function decr(ssR As String) As String

        Dim coderR As Simple3Des = New Simple3Des("<DECRYPTION_KEY>")
        Try
            Dim tmpR As String = coderR.DecryptData(ssR)
            Return tmpR
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Requires all six fields to contain non-whitespace text, checked in the order address, city,
    ''' country, email, payer email, name; the first blank one gets a message and focus and nothing
    ''' else happens. Then it adds processor data, encrypts the record and saves it where the user
    ''' chooses.
    ''' </summary>
    Private Sub Button_register_online_Click(sender As Object, e As EventArgs) Handles Button_register_online.Click
        If tx_address.Text.Trim().Length = 0 Then
            MsgBox("Please enter your address")
            tx_address.Focus()
            Exit Sub
        End If
        If tx_city.Text.Trim().Length = 0 Then
            MsgBox("Please enter your City")
            tx_city.Focus()
            Exit Sub
        End If
        If tx_country.Text.Trim().Length = 0 Then
            MsgBox("Please enter your country")
            tx_country.Focus()
            Exit Sub
        End If
        If tx_email.Text.Trim().Length = 0 Then
            MsgBox("Please enter your email")
            tx_email.Focus()
            Exit Sub
        End If
        If tx_emailPaypal.Text.Trim().Length = 0 Then
            MsgBox("Please enter your email of paypal payer")
            tx_emailPaypal.Focus()
            Exit Sub
        End If
        If tx_name.Text.Trim().Length = 0 Then
            MsgBox("Please enter your name")
            tx_name.Focus()
            Exit Sub
        End If

        Dim query As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_Processor")
        Dim n1 As String = ""
        Dim n2 As String = ""
        Dim n3 As String = ""


        ' Like btn_checkSerial_Click, the loop overwrites the variables, so with several
        ' processors the last one's values are used.
        For Each part As ManagementObject In query.Get()

            n1 = part("ProcessorID").ToString()
            n2 = part("Manufacturer").ToString()
            n3 = part("DeviceID").ToString

        Next
        Dim str As String = ""
        ' Each value is wrapped in opening and closing markers, e.g. name "Ann" becomes
        ' "_name_Ann_/name_"; fields are separated by CRLF except the processor ID and
        ' manufacturer, which share the last line.
        str = "_name_" & tx_name.Text & "_/name_" & vbCrLf & "_email_" & tx_email.Text & "_/email_" & vbCrLf & "_emailpaypal_" & tx_emailPaypal.Text & "_/emailpaypal_" & vbCrLf & "_country_" & tx_country.Text & "_/country_" & vbCrLf & "_city_" & tx_city.Text & "_/city_" & vbCrLf & "_address_" & tx_address.Text & "_/address_" & vbCrLf & "_n1_" & n1 & "_/n1_" & "_n2_" & n2 & "_/n2_"
        ' The whole tagged record is encrypted before saving, so the file holds only the output of
        ' enc.
        str = enc(str)
        Dim scsc As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        ' Offers garvitec_register.txt on the desktop. The user may still pick another name or
        ' folder.
        SaveFileDialog1.FileName = "garvitec_register.txt"
        SaveFileDialog1.InitialDirectory = scsc
        ' With AddExtension and DefaultExt set, a typed name like "reg" is saved as "reg.txt".
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.DefaultExt = "txt"
        ' The file is written only when the dialog returns OK with a non-blank name; WriteAllText
        ' creates or replaces it, and the form then closes. Cancelling leaves the form open with
        ' its fields intact so the user can try again.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso (SaveFileDialog1.FileName.Trim().Length > 0) Then

            File.WriteAllText(SaveFileDialog1.FileName, str)
            MsgBox("Pre-registration of garviTec has been created on " & SaveFileDialog1.FileName & vbCrLf & "Please email this file to: sales@vendor.example")
            Me.Close()
        Else
            MsgBox("Please select a path")
        End If
    End Sub


End Class
End Namespace
