Imports System.IO
Imports System.Net
Imports System.Text
Imports Microsoft.Win32

Public Class fmRegister

   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      On Error Resume Next
      If My.Settings.activate Then
         MsgBox("OK, I'll assume you want to use the trial but just don't want to enter any information. While this information if useful for me if you really don't want to provide it that is OK too. Just hit the Activate button without any details and the trial will activate anyway.", MsgBoxStyle.OkOnly, "Reconsider ?")
      Else
         Me.Close()
      End If
   End Sub

   Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
      On Error Resume Next
      ProgressBar1.Visible = True
      Button1.Visible = False
      Button2.Visible = False
      ProgressBar1.Value = 10

      Dim reg_key As Microsoft.Win32.RegistryKey

      If main.RegisterToolStripMenuItem.Text = "Un-Register" Then
         'time to un-register
         My.Settings.activate = False

         If IsConnectionUnRegister() = True Then
            ' Define the URI of the page we will be accessing.
            Dim uri As String = "http://www.licensing-server.example/register/unreg_club_raffle.php"

            ' Create our request to the server using the URI we want and return its response
            ' The return type of the Create method is WebRequest. The Create method will return an instance of HttpWebRequest, which allows you to work with the Request and Response of the HTTP transaction.
            Dim Request As HttpWebRequest = HttpWebRequest.Create(uri)

            Dim strPost As String
            Dim byteData As Byte()
            Dim postStream As Stream

            ' Set the method of the Request to POST.
            Request.Method = "POST"

            'Build a string containing all the parameters
            strPost = "regkey=" + Trim(Me.TextBox21.Text)

            byteData = Encoding.UTF8.GetBytes(strPost)

            'Finally, we set the Content type of our request to
            'application/x-www-form-urlencoded and set the content length
            Request.ContentType = "application/x-www-form-urlencoded"
            Request.ContentLength = byteData.Length

            ProgressBar1.Value = 40

            'Get Request Stream
            postStream = Request.GetRequestStream()
            postStream.Write(byteData, 0, byteData.Length)
            postStream.Close()

            'Next, the request is processed. We capture the response from the server in the HttpWebResponse object; we also capture any stream from the server that was return with the response.
            'When you make the GetResponse call, the WebRequest class makes the connection to the Internet resource and sends the request.

            'Get the response object
            Dim WResponse As HttpWebResponse = Request.GetResponse()

            Console.WriteLine(WResponse.StatusDescription)
            '- Get a steam for the response body
            'If data was returned from the request, you can pick up a reference to the stream by using the GetResponseStream method of the HttpWebResponse object. You will read the content with the StreamReader object.
            postStream = WResponse.GetResponseStream()
            Dim sr As StreamReader = New StreamReader(postStream)
            Dim sReturnString As String = sr.ReadToEnd()

            ProgressBar1.Value = 100

            If sReturnString.Contains("UnRegistered") Then
               My.Settings.REGKEY = False
               reg_key = Registry.LocalMachine.OpenSubKey("SOFTWARE\TelveTro\Club Raffle", True)
               reg_key.SetValue("key", "XXXX-XXXX-XXXX-XXXX")
               reg_key.SetValue("register", "1111")
               reg_key.Close()

               If System.IO.File.Exists(My.Settings.back_image) Then
                  main.BackgroundImage = Image.FromFile(My.Settings.back_image)
               Else
                  main.BackgroundImage = My.Resources.background
               End If

               main.PictureBox3.Image = My.Resources.Generic_Sponsor
               main.RegisterToolStripMenuItem.Text = "Register"

               Dim date1 As String = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "inst", Nothing)
               Dim myTimeSpan As New TimeSpan
               Dim days_remaining As Integer

               myTimeSpan = Today - (Date.Parse(date1, System.Globalization.CultureInfo.CreateSpecificCulture("en-GB")))
               If myTimeSpan.Days > 30 Then
                  main.MembersDrawToolStripMenuItem.Enabled = False
                  main.RaffleToolStripMenuItem.Enabled = False
                  main.LastManStandingToolStripMenuItem.Enabled = False
                  main.OptionsToolStripMenuItem.Enabled = False
                  main.SaverToolStripMenuItem.Enabled = False
                  main.LMSResultsToolStripMenuItem1.Enabled = False
                  main.BingoToolStripMenuItem.Enabled = False
                  main.Timer7.Enabled = False
                  days_remaining = 0
               Else
                  days_remaining = 30 - myTimeSpan.Days
               End If

               main.TrialVersionToolStripMenuItem.Visible = True
               main.TrialVersionToolStripMenuItem.Text = "Trial Version (" + days_remaining.ToString + " days remaining)"

               MsgBox("Your software has been Un-Registered, you are now able to install this Registration Key on another computer", MsgBoxStyle.Information, "Registration")

            Else
               MsgBox("Sorry, something went wrong with the regisration server. Try again later or contact support@licensing-server.example for assisatnce.", MsgBoxStyle.Exclamation, "Registration")
            End If

            sr.Close()
            postStream.Close()
            WResponse.Close()

         Else
            MsgBox("Sorry, I cant get a connection to the regisration server. If your Internet connection is working try again later or contact support@licensing-server.example for assisatnce.", MsgBoxStyle.Information, "Registration")
         End If

      Else

         If IsConnectionRegister() = True Then

            Dim strPost As String
            Dim byteData As Byte()
            Dim postStream As Stream
            Dim uri As String

            If My.Settings.activate Then  'set final trial activation values here
               uri = "http://www.licensing-server.example/register/act_new.php"
               strPost = "fname=" + Me.TextBox1.Text + "& lname=" + Me.TextBox2.Text + "& company=" + Me.TextBox3.Text + "& country=" + Me.TextBox4.Text + "& email=" + Me.TextBox5.Text + "& version=2.0" + "& refer=" + Me.ComboBox1.Text
            Else
               uri = "http://www.licensing-server.example/register/reg_new.php"
               strPost = "fname=" + Me.TextBox1.Text + "& lname=" + Me.TextBox2.Text + "& company=" + Me.TextBox3.Text + "& country=" + Me.TextBox4.Text + "& email1=" + Me.TextBox5.Text + "& email2=" + Me.TextBox6.Text + "& regkey=" + Me.TextBox21.Text
            End If

            'now connect to web server here and send data, receive response
            Dim Request As HttpWebRequest = HttpWebRequest.Create(uri)
            ' Set the method of the Request to POST.
            Request.Method = "POST"
            byteData = Encoding.UTF8.GetBytes(strPost)
            Request.ContentType = "application/x-www-form-urlencoded"
            Request.ContentLength = byteData.Length

            ProgressBar1.Value = 40

            'Get Request Stream
            postStream = Request.GetRequestStream()
            postStream.Write(byteData, 0, byteData.Length)
            postStream.Close()

            'Next, the request is processed. We capture the response from the server in the HttpWebResponse object; we also capture any stream from the server that was return with the response.
            'When you make the GetResponse call, the WebRequest class makes the connection to the Internet resource and sends the request.
            Dim WResponse As HttpWebResponse = Request.GetResponse()
            Console.WriteLine(WResponse.StatusDescription)
            '- Get a steam for the response body
            'If data was returned from the request, you can pick up a reference to the stream by using the GetResponseStream method of the HttpWebResponse object. You will read the content with the StreamReader object.
            postStream = WResponse.GetResponseStream()
            Dim sr As StreamReader = New StreamReader(postStream)
            Dim sReturnString As String = sr.ReadToEnd()

            ProgressBar1.Value = 100

            Dim check As Decimal = Trim(Mid(sReturnString, 14, 6))

            If My.Settings.activate = False Then
               If Convert.ToDouble(check) > 1.9 Then
                  'put in version upgrade 
                  reg_key = Registry.LocalMachine.OpenSubKey("SOFTWARE\TelveTro\Club Raffle", True)

                  reg_key.SetValue("fname", Trim(Me.TextBox1.Text))
                  reg_key.SetValue("lname", Trim(Me.TextBox2.Text))
                  reg_key.SetValue("cmpy", Trim(Me.TextBox3.Text))
                  reg_key.SetValue("ctry", Trim(Me.TextBox4.Text))
                  reg_key.SetValue("email1", Trim(Me.TextBox5.Text))
                  reg_key.SetValue("email2", Trim(Me.TextBox6.Text))
                  reg_key.SetValue("key", Trim(Me.TextBox21.Text))
                  reg_key.SetValue("register", "2964")
                  reg_key.Close()
                  My.Settings.REGKEY = True
                  main.PictureBox3.Image = My.Resources.Registered_Sponsor
                  main.RegisterToolStripMenuItem.Text = "Un-Register"
                  main.TrialVersionToolStripMenuItem.Visible = True
                  main.MembersDrawToolStripMenuItem.Enabled = True
                  main.RaffleToolStripMenuItem.Enabled = True
                  main.LastManStandingToolStripMenuItem.Enabled = True
                  main.BingoToolStripMenuItem.Enabled = True
                  main.OptionsToolStripMenuItem.Enabled = True
                  main.SaverToolStripMenuItem.Enabled = True
                  main.LMSResultsToolStripMenuItem1.Enabled = True
                  main.Timer7.Enabled = True
                  main.TrialVersionToolStripMenuItem.Visible = False
                  MsgBox("Thankyou for Registering Club Raffle", MsgBoxStyle.Information, "Registration")
               ElseIf Convert.ToDouble(check) = 0.1 Then
                  'key already registered
                  MsgBox("Sorry, this key has already been registered.", MsgBoxStyle.Exclamation, "Registration")
               ElseIf Convert.ToDouble(check) = 0.2 Then
                  'invalid key
                  MsgBox("Sorry, this key is not valid.", MsgBoxStyle.Exclamation, "Registration")
               ElseIf Convert.ToDouble(check) < 2 Then
                  MsgBox("Sorry, the registration you purchased does not provide the ability to upgrade to this version.", MsgBoxStyle.Exclamation, "Registration")

                  uri = "http://www.licensing-server.example/register/unreg_club_raffle.php"

                  ' Create our request to the server using the URI we want and return its response
                  ' The return type of the Create method is WebRequest. The Create method will return an instance of HttpWebRequest, which allows you to work with the Request and Response of the HTTP transaction.
                  Request = HttpWebRequest.Create(uri)

                  ' Set the method of the Request to POST.
                  Request.Method = "POST"

                  'Build a string containing all the parameters
                  strPost = "regkey=" + Trim(Me.TextBox21.Text)

                  byteData = Encoding.UTF8.GetBytes(strPost)

                  'Finally, we set the Content type of our request to
                  'application/x-www-form-urlencoded and set the content length
                  Request.ContentType = "application/x-www-form-urlencoded"
                  Request.ContentLength = byteData.Length

                  ProgressBar1.Value = 40

                  'Get Request Stream
                  postStream = Request.GetRequestStream()
                  postStream.Write(byteData, 0, byteData.Length)
                  postStream.Close()

                  'Next, the request is processed. We capture the response from the server in the HttpWebResponse object; we also capture any stream from the server that was return with the response.
                  'When you make the GetResponse call, the WebRequest class makes the connection to the Internet resource and sends the request.

                  'Get the response object
                  WResponse = Request.GetResponse()

                  ProgressBar1.Value = 100

               Else
                  'something went wrong, some other response
                  MsgBox("Sorry, something went wrong with the regisration server. Try again later or contact support@licensing-server.example for assisatnce.", MsgBoxStyle.Exclamation, "Registration")
               End If

            Else

               reg_key = Registry.LocalMachine.OpenSubKey("SOFTWARE\TelveTro\Club Raffle", True)

               reg_key.SetValue("fname", Trim(Me.TextBox1.Text))
               reg_key.SetValue("lname", Trim(Me.TextBox2.Text))
               reg_key.SetValue("cmpy", Trim(Me.TextBox3.Text))
               reg_key.SetValue("ctry", Trim(Me.TextBox4.Text))
               reg_key.SetValue("email1", Trim(Me.TextBox5.Text))
               reg_key.SetValue("email2", Trim(Me.TextBox5.Text))
               reg_key.Close()

            End If

            sr.Close()
            postStream.Close()
            WResponse.Close()

         Else
            If My.Settings.activate = False Then
               MsgBox("Sorry, I cant get a connection to the regisration server. If your Internet connection is working try again later or contact support@licensing-server.example for assisatnce.", MsgBoxStyle.Information, "Registration")
            End If
         End If

         My.Settings.activate = False
      End If

      My.Settings.Save()
      Me.Close()
   End Sub

   Private Sub fmRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      On Error Resume Next

      TextBox1.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "fname", Nothing)
      TextBox2.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "lname", Nothing)
      TextBox3.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "cmpy", Nothing)
      TextBox4.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "ctry", Nothing)
      TextBox5.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "email1", Nothing)
      TextBox6.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "email2", Nothing)
      TextBox21.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "key", Nothing)

      If main.RegisterToolStripMenuItem.Text = "Un-Register" Then
         TextBox1.Enabled = False
         TextBox2.Enabled = False
         TextBox3.Enabled = False
         TextBox4.Enabled = False
         TextBox5.Enabled = False
         TextBox6.Enabled = False
         TextBox21.Enabled = False
         Button2.Text = "Un-Register"
      Else
         If My.Settings.activate = True Then
            TextBox6.Visible = False
            TextBox21.Visible = False
            Label3.Visible = False
            Label11.Visible = True
            Label24.Text = "Club Raffle?"
            Button2.Text = "Activate Trial"
            Label10.Visible = True
            Label9.Visible = False
            ComboBox1.Text = "Other"
            ComboBox1.Visible = True
         Else
            TextBox6.Visible = True
            TextBox21.Visible = True
            Label9.Visible = True
            TextBox21.Text = "XXXX-XXXX-XXXX-XXXX"   'clear out old key details if any are present
            Label10.Visible = False
            Label3.Visible = True
            Label11.Visible = False
            ComboBox1.Visible = False
            TextBox1.Enabled = True
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            TextBox4.Enabled = True
            TextBox5.Enabled = True
            TextBox6.Enabled = True
            TextBox21.Enabled = True
            Button2.Text = "Register"
         End If

      End If

   End Sub

   Function IsConnectionRegister() As Boolean

      Dim objResp As WebResponse
      Dim objReq As WebRequest

      Dim url As New System.Uri("http://www.licensing-server.example/register/reg_club_raffle.php")

      objReq = System.Net.WebRequest.Create(url)

      Try
         objResp = objReq.GetResponse
         objResp.Close()
         objReq = Nothing
         Return True
      Catch ex As Exception
         objReq = Nothing
         Return False
      End Try

   End Function

   Function IsConnectionUnRegister() As Boolean

      Dim objResp As WebResponse
      Dim objReq As WebRequest

      Dim url As New System.Uri("http://www.licensing-server.example/register/unreg_club_raffle.php")

      objReq = System.Net.WebRequest.Create(url)

      Try
         objResp = objReq.GetResponse
         objResp.Close()
         objReq = Nothing
         Return True
      Catch ex As Exception
         objReq = Nothing
         Return False
      End Try

   End Function

End Class
