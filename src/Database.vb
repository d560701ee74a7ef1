' Holds MySQL state shared by the forms: two parallel sets of connection, command, reader, query
' text and table, plus session values used elsewhere. LoadOnlineDataBase sets both connection
' strings from settings and trims frmBody's tabs, and it must run before anything opens dataCnn.
' ViewLogo and ViewLogo1 put the logo into frmBody's picture boxes, from a file under the startup
' folder or from the barangaysettup table. ShowImageFile swaps a box's picture, and HashPassword
' builds and checks salted password text.
Imports MySql.Data.MySqlClient


Module Database
    ''' <summary>
    ''' Callers open dataCnn only when it is closed and close it when done, so one query at a time
    ''' uses it. The second set lets another reader run while DR is still open.
    ''' </summary>
    Public dataCnn As New MySqlConnection
    Public dataCMD As New MySqlCommand

    Public DR As MySqlDataReader
    Public QUERY As String
    Public DT As DataTable
    Public DA As MySqlDataAdapter

    Public dataCnn2 As New MySqlConnection
    Public dataCMD2 As New MySqlCommand

    Public DR2 As MySqlDataReader
    Public QUERY2 As String
    Public DT2 As DataTable
    Public DA2 As MySqlDataAdapter

    Public RequetedBy As String = ""
    Public purpose As String = ""

    Public ANS As String
    Public Fullname As String
    Public EmpPASS As String
    Public STATUS As String
    Public EMPID As String
    Public AccntCode As String
    Public ValidDateTime As DateTime

    Public HouseHoldNumber As String

    Public municipality_Public As String
    Public province_Public As String

    Public barangay_Public As String
    Public barangayContact_Public As String
    Public BarangayID As String
    Public Resident As Double

    Public puroktoHousehold As String
    Public Sub ViewLogo()
        frmBody.pictureboxLogo.ImageLocation = Application.StartupPath & "\Images\Logo.png"
        frmBody.PictureBox2.ImageLocation = Application.StartupPath & "\Images\Logo.png"
        frmBody.PictureBox3.ImageLocation = Application.StartupPath & "\Images\Logo.png"
        frmBody.PictureBoxDashBoard.ImageLocation = Application.StartupPath & "\Images\Logo.png"
    End Sub
    Public Sub ViewLogo1()
        Try
            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()

            End If

            QUERY = "SELECT  logo FROM barangaydatabase.barangaysettup where Entry = '1';" & "set net_write_timeout=99999; set net_read_timeout=99999;"
            dataCMD = New MySqlCommand(QUERY, dataCnn)

            Dim da As New MySqlDataAdapter(dataCMD)


            Dim dt As New DataTable
            da.Fill(dt)


            Dim byteImage As Byte() = dt(0)(0)

            ' An empty logo column leaves all three boxes unchanged.
            If byteImage.Count = 0 Then
            Else

                Dim ms2 As New IO.MemoryStream(byteImage)

                With frmBody.PictureBox2
                    ' Reparenting the box to the container lets the transparent background show
                    ' that container behind the logo.
                    .Parent = frmBody.GroupBox2
                    .Image = Image.FromStream(ms2)
                    .BackColor = Color.Transparent
                End With


                With frmBody.pictureboxLogo
                    .Parent = frmBody.Panel1
                    ' Each box gets its own stream over the same bytes, because an image from
                    ' Image.FromStream needs its stream for as long as the image lives.
                    .Image = Image.FromStream(New IO.MemoryStream(byteImage))
                    .BackColor = Color.Transparent
                End With

                With frmBody.PictureBoxDashBoard
                    .Parent = frmBody.Panel30
                    .Image = Image.FromStream(New IO.MemoryStream(byteImage))
                    .BackColor = Color.Transparent
                End With

            End If


            dataCnn.Close()


        Catch ex As MySqlException
            MessageBox.Show(ex.Message & vbNewLine & " Error Logo search!")
            dataCnn.Close()

        End Try
    End Sub
    Public Sub LoadOnlineDataBase()
        ' Both connections use the same stored connection string.
        dataCnn.ConnectionString = My.Settings.ConnectionString
        dataCnn2.ConnectionString = My.Settings.ConnectionString
        frmBody.TabControl1.SelectedTab = frmBody.TabPage4
        frmBody.TabControl1.TabPages.Remove(frmBody.TabPage1)
        frmBody.TabControl1.TabPages.Remove(frmBody.TabPage2)
        frmBody.TabControl1.TabPages.Remove(frmBody.TabPage3)
        ViewLogo()
    End Sub

    ''' <summary>
    ''' Shows the image file in the box and lets go of the picture it replaces, unless that is the
    ''' box's own loading or error picture, which the box shows again on its next ImageLocation load.
    ''' </summary>
    Public Sub ShowImageFile(box As PictureBox, fileName As String)
        Dim oldImage As Image = box.Image
        box.Image = Image.FromFile(fileName)
        ' The old picture is disposed only after the new one is assigned, so the box never paints
        ' a disposed image. Image.FromFile keeps its file open until that image is disposed.
        If oldImage IsNot Nothing AndAlso oldImage IsNot box.InitialImage AndAlso oldImage IsNot box.ErrorImage Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' The text the Users password column holds for a password: a salt and the PBKDF2-SHA256 hash of
    ''' the password with it, as "salt:hash". Given an account's stored text, the same password gives
    ''' that text back, which is how the log-in compares it; otherwise a new salt is drawn.
    ''' </summary>
    Public Function HashPassword(password As String, Optional stored As String = "") As String
        ' An empty stored value splits into one empty piece, so a new salt is drawn. A GUID in N
        ' format is 32 hex digits, which matches the length check.
        Dim salt As String = stored.Split(":"c)(0)
        If salt.Length <> 32 Then salt = Guid.NewGuid().ToString("N")
        Using hash As New Security.Cryptography.Rfc2898DeriveBytes(password, Text.Encoding.ASCII.GetBytes(salt), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            ' The ASCII salt gives 32 salt bytes, and the 32-byte key Base64-encodes to 44
            ' characters, so the stored text is 77 characters long.
            Return salt & ":" & Convert.ToBase64String(hash.GetBytes(32))
        End Using
    End Function
End Module
