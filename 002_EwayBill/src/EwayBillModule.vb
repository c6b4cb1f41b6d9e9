' Sends JSON bodies by HTTP to e-way bill web endpoints and returns the reply text. It also has a
' network check, a reversible character substitution, and readers for motherboard and processor
' IDs through WMI. Each public request function passes its two strings to Post_request or
' Get_request. Those two share the same setup and never throw: they return the response body or
' the exception message. Only GSP_Authentication_Request_EwayBill_Master_India parses the reply,
' into a three-string token array. DoubleEncode_Edge and DoubleDecode_Edge build on Encode_Edge
' and Decode_Edge; the module holds no fields, but a proxy argument changes the process-wide
' default proxy.
Imports System.IO
Imports System.Net
Imports System.Text

Public Module EwayBillModule
    ''' <summary>
    ''' Shows a fixed message box and returns nothing; it takes no input and calls no other member.
    ''' </summary>
    Public Sub FirstdllMsg()
        MsgBox(" First Dll 222 Msg")
    End Sub


    ''' <summary>
    ''' Posts Authorise_Master_RT as the JSON body to the URL Authroise_Http and returns a String
    ''' array of three: index 0 the access token, 1 the expires_in value as text, 2 the token type.
    ''' With no As clause the result is typed Object, so callers cast it. Failed or partial replies
    ''' still return the array, with "" in every element that could not be read.
    ''' </summary>
    Public Function GSP_Authentication_Request_EwayBill_Master_India(Authorise_Master_RT As String, Authroise_Http As String)

        Dim return_Key_Arr As Object
        return_Key_Arr = ""


        ' Select Case 1 always matches Case 1, so the block always runs and only acts as a scope;
        ' the initial "" above is always replaced by the array.
        Select Case 1
            Case 1

                Dim postData As String
                postData = Authorise_Master_RT

                Dim ResponseJSON As String

                ' Post_request does not throw, so on failure ResponseJSON holds an exception
                ' message. A message that contains a colon becomes one dictionary entry keyed by
                ' the text before its colon, so the token lookups below still find nothing.
                ResponseJSON = Post_request(Authroise_Http, postData)

                Dim Response_Parts As String()
                Dim Str_Dictionary As New Dictionary(Of String, String)
                ' The reply is split as a flat object: braces and quotes are dropped, pairs are
                ' split on commas and key from value on the first colon. A value holding a comma
                ' or colon is cut short. A piece with no colon, such as an error message returned
                ' by Post_request, is skipped.
                Response_Parts = ResponseJSON.Replace("{", "").Replace("}", "").Replace("""", "").Split(",")

                For Each value In Response_Parts
                    ' Keys keep any spaces around them, so a reply written as ", " between pairs
                    ' gives keys such as " expires_in" that the lookups miss. A repeated key makes
                    ' Add throw outside the Try, and that exception reaches the caller. Example:
                    ' {"access_token":"abc","expires_in":21600,"token_type":"Bearer"} yields the
                    ' pairs access_token=abc, expires_in=21600, token_type=Bearer.
                    If value.Contains(":") Then Str_Dictionary.Add(value.Split(":")(0), value.Split(":")(1))
                Next

                ' Dim with upper bound 2 makes three elements, indices 0 to 2. They are prefilled
                ' with "" so an unread field is "" rather than Nothing.
                Dim Eway_auth_key_result(2) As String
                Eway_auth_key_result(0) = ""
                Eway_auth_key_result(1) = ""
                Eway_auth_key_result(2) = ""

                Try
                    ' Item throws KeyNotFoundException for a missing key, which jumps to Catch and
                    ' skips the remaining lookups. A reply without access_token therefore leaves
                    ' all three elements "", even if the other keys are present. Len of an empty
                    ' value is 0, so an empty field also stays "".
                    If Len(Str_Dictionary.Item("access_token")) > 0 Then Eway_auth_key_result(0) = Str_Dictionary.Item("access_token")
                    If Len(Str_Dictionary.Item("expires_in")) > 0 Then Eway_auth_key_result(1) = Str_Dictionary.Item("expires_in")
                    If Len(Str_Dictionary.Item("token_type")) > 0 Then Eway_auth_key_result(2) = Str_Dictionary.Item("token_type")

                Catch ex As Exception
                    ' Needs a UI thread for the message box; after it the function still returns
                    ' whatever the array holds.
                    MsgBox(ex.Message)
                End Try

                ' VB names are case-insensitive, so Return_Key_Arr is the same local as
                ' return_Key_Arr declared above.
                Return_Key_Arr = Eway_auth_key_result

        End Select


        GSP_Authentication_Request_EwayBill_Master_India = return_Key_Arr
    End Function

    ''' <summary>
    ''' Posts the body to the URL and returns the reply text without parsing. A failure returns the
    ''' exception message in the same string, so callers tell success from failure only by the
    ''' content.
    ''' </summary>
    Public Function GSP_BtoB_Request_EwayBill_Master_India(Authorise_Master_RT As String, Authroise_Http As String)

        Dim return_Key_Arr As Object
        return_Key_Arr = ""

        Select Case 1
            Case 1
                Dim postData As String
                postData = Authorise_Master_RT

                Dim ResponseJSON As String
                ResponseJSON = Post_request(Authroise_Http, postData)

                return_Key_Arr = ResponseJSON

        End Select

        GSP_BtoB_Request_EwayBill_Master_India = return_Key_Arr
    End Function


    ''' <summary>
    ''' Same POST and return as the other request functions, written without the Select Case
    ''' wrapper.
    ''' </summary>
    Public Function Cancel_E_Invoice_Master_India(Authorise_Master_RT As String, Authroise_Http As String)

        Dim return_Key_Arr As Object
        return_Key_Arr = ""

        Dim postData As String
        postData = Authorise_Master_RT

        Dim ResponseJSON As String
        ResponseJSON = Post_request(Authroise_Http, postData)

        return_Key_Arr = ResponseJSON

        Cancel_E_Invoice_Master_India = return_Key_Arr
    End Function

    ''' <summary>
    ''' Same POST and raw-text return as GSP_BtoB_Request_EwayBill_Master_India.
    ''' </summary>
    Public Function Generate_EWay_Bills_Master_India(Authorise_Master_RT As String, Authroise_Http As String)

        Dim return_Key_Arr As Object
        return_Key_Arr = ""

        Select Case 1
            Case 1

                Dim postData As String
                postData = Authorise_Master_RT

                Dim ResponseJSON As String
                ResponseJSON = Post_request(Authroise_Http, postData)

                return_Key_Arr = ResponseJSON

        End Select

        Generate_EWay_Bills_Master_India = Return_Key_Arr

    End Function


    ''' <summary>
    ''' Sends any JSON body to any URL by POST and returns the raw reply or exception message.
    ''' </summary>
    Public Function Generate_Any_Json_Master_India(Authorise_Master_RT As String, Authroise_Http As String)

        Dim return_Key_Arr As Object
        return_Key_Arr = ""


        Select Case 1
            Case 1

                Dim postData As String
                postData = Authorise_Master_RT

                Dim ResponseJSON As String
                ResponseJSON = Post_request(Authroise_Http, postData)

                return_Key_Arr = ResponseJSON

        End Select

        Generate_Any_Json_Master_India = return_Key_Arr

    End Function


    ''' <summary>
    ''' Sends data as a UTF-8 JSON POST and returns the whole response body. On any exception it
    ''' returns ex.Message instead. A non-success HTTP status makes GetResponse throw a
    ''' WebException, so the server's error body is replaced by that message. Callers in this module
    ''' pass only url and data, so no proxy, credentials or cookies are used.
    ''' </summary>
    Private Function Post_request(url As String, data As String, Optional cookies As String = "", Optional proxy As String = Nothing, Optional proxyport As Integer = Nothing, Optional timeout As Integer = 30000, Optional login As String = "", Optional pass As String = "") As String
        Post_request = ""
        Try
            Dim request As System.Net.HttpWebRequest = DirectCast(System.Net.HttpWebRequest.Create(url), System.Net.HttpWebRequest)
            ' Sets WebRequest.DefaultWebProxy, which is process-wide, so the proxy stays in force
            ' for requests made later anywhere in the process.
            If proxy <> "" Then
                Dim myProxy As System.Net.WebProxy = New System.Net.WebProxy(proxy, proxyport)
                System.Net.WebRequest.DefaultWebProxy = myProxy
            End If
            If login <> "" Then
                Dim credential As New System.Net.NetworkCredential(login, pass)
                request.Credentials = credential
            End If
            If cookies <> "" Then
                request.CookieContainer = New System.Net.CookieContainer
                request.CookieContainer.SetCookies(New System.Uri(url.Substring(0, url.IndexOf("/", 8))), cookies)
            End If
            request.Method = "POST"
            request.ContentType = "application/json"
            request.Accept = "application/json"
            ' ContentLength must match the bytes written. StreamWriter's default encoding is UTF-8
            ' without a byte-order mark, so GetByteCount gives that same count; a mismatch would
            ' make the write or the request fail.
            request.ContentLength = System.Text.Encoding.UTF8.GetByteCount(data)

            Dim requestWriter As New System.IO.StreamWriter(request.GetRequestStream())
            requestWriter.Write(data)
            ' Close flushes the writer and closes the request stream, which must happen before
            ' GetResponse so the full body is sent.
            requestWriter.Close()
            Dim response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
            Dim responseReader As New System.IO.StreamReader(response.GetResponseStream, System.Text.Encoding.UTF8)
            Dim result As String = ""
            result = responseReader.ReadToEnd()
            responseReader.Close()
            Post_request = result
            Post_request = result
        Catch ex As Exception
            ' The message is returned in place of a body, with nothing else marking the failure.
            Post_request = ex.Message.ToString
        End Try
    End Function



    ''' <summary>
    ''' Returns 1 only when the machine reports a network connection and a ping to a fixed public
    ''' host succeeds. Every other path returns 0 and shows a message box. The result is an untyped
    ''' Object holding an Integer.
    ''' </summary>
    Public Function Internet_GoogleWork()
        Internet_GoogleWork = 0

        If My.Computer.Network.IsAvailable = True Then
            Try
                ' Ping throws rather than returning False when, for example, the host name cannot
                ' be resolved; the Catch turns that into the same message and a result of 0.
                If My.Computer.Network.Ping("www.google.com") Then
                    Internet_GoogleWork = 1
                Else
                    MsgBox("\\ Computer is not connected with Internet //")
                End If
            Catch ex As Exception
                MsgBox("\\ Computer is not connected with Internet //")
            End Try
        Else
            MsgBox("Computer is not connected with Internet")
        End If
    End Function

    ''' <summary>
    ''' GET counterpart of Generate_Any_Json_Master_India: passes its two strings to Get_request and
    ''' returns the reply or exception text.
    ''' </summary>
    Public Function Generate_Any_Json_Master_India_GET(Authorise_Master_RT As String, Authroise_Http As String)

        Dim return_Key_Arr As Object
        return_Key_Arr = ""


        Select Case 1
            Case 1

                Dim postData As String
                postData = Authorise_Master_RT

                Dim ResponseJSON As String
                ResponseJSON = Get_request(Authroise_Http, postData)

                return_Key_Arr = ResponseJSON

        End Select

        Generate_Any_Json_Master_India_GET = return_Key_Arr

    End Function


    ''' <summary>
    ''' Same setup, cookie handling, proxy side effect and error handling as Post_request. It uses
    ''' GET and writes no request body, so data is not sent.
    ''' </summary>
    Private Function Get_request(url As String, data As String, Optional cookies As String = "", Optional proxy As String = Nothing, Optional proxyport As Integer = Nothing, Optional timeout As Integer = 30000, Optional login As String = "", Optional pass As String = "") As String
        Get_request = ""
        Try
            Dim request As System.Net.HttpWebRequest = DirectCast(System.Net.HttpWebRequest.Create(url), System.Net.HttpWebRequest)
            If proxy <> "" Then
                Dim myProxy As System.Net.WebProxy = New System.Net.WebProxy(proxy, proxyport)
                System.Net.WebRequest.DefaultWebProxy = myProxy
            End If
            If login <> "" Then
                Dim credential As New System.Net.NetworkCredential(login, pass)
                request.Credentials = credential
            End If
            If cookies <> "" Then
                request.CookieContainer = New System.Net.CookieContainer
                request.CookieContainer.SetCookies(New System.Uri(url.Substring(0, url.IndexOf("/", 8))), cookies)
            End If
            request.Method = "GET"
            request.ContentType = "application/json"
            request.Accept = "application/json"
            Dim response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
            Dim responseReader As New System.IO.StreamReader(response.GetResponseStream, System.Text.Encoding.UTF8)
            Dim result As String = ""
            result = responseReader.ReadToEnd()
            responseReader.Close()
            Get_request = result
            Get_request = result
        Catch ex As Exception
            Get_request = ex.Message.ToString
        End Try
    End Function

    ''' <summary>
    ''' Posts a form-encoded chat message built from fixed instance id, token, recipient and text
    ''' values to a messaging web API. It prints the reply to the console and always returns "". No
    ''' Try is present, so a network or HTTP error propagates to the caller.
    ''' </summary>
    Public Function SendWhatsappSMs()
        SendWhatsappSMs = ""

        Dim instanceId As String
        Dim token As String
        Dim [to] As String

        instanceId = "INSTANCE_ID"
        token = "YOUR_API_TOKEN"
        [to] = "15555550123"

        Dim url As String
        Dim req As HttpWebRequest

        url = "https://api.ultramsg.com/" + instanceId + "/messages/chat"
        req = WebRequest.Create(url)


        Dim data As String
        ' Fields are joined as key=value pairs separated by "&", with the values inserted as
        ' written.
        data = "token=" + token + "&to=" + [to] + "&body=WhatsApp API on UltraMsg.com works good"

        Dim encoding As New UTF8Encoding()
        Dim bytes As Byte() = encoding.GetBytes(data)

        req.Method = "POST"
        req.ContentType = "application/x-www-form-urlencoded"

        ' The body must be fully written and the stream closed before GetResponse sends the
        ' request and waits for the reply.
        Dim newStream As Stream = req.GetRequestStream
        newStream.Write(bytes, 0, bytes.Length)
        newStream.Close()

        Dim resp As WebResponse = req.GetResponse
        Dim sr As New IO.StreamReader(resp.GetResponseStream)
        Console.WriteLine(sr.ReadToEnd)
        sr.Close()
        resp.Close()

    End Function

    ''' <summary>
    ''' Substitutes each digit and ASCII letter with another character from the same set, and swaps
    ''' "@" and "_". Any other character is copied unchanged, so output length equals input length.
    ''' The map is one-to-one over these 64 characters and Decode_Edge holds its reverse. Upper and
    ''' lower case differ: "A" becomes "R" but "a" becomes "6". Example: "a1" gives "6X".
    ''' </summary>
    Public Function Encode_Edge(Str As String)
        Encode_Edge = ""

        Dim Char_val As Char
        Dim Encode_Str_Val As String

        Encode_Str_Val = ""

        ' For an empty string or Nothing, Len is 0, the loop runs from 0 to -1 and never executes,
        ' and "" is returned.
        For i = 0 To Len(Str) - 1 Step 1
            Char_val = Str.Chars(i)

            ' StrComp returns 0 on equality; the Char is widened to a one-character String for the
            ' comparison.
            If StrComp(Char_val, "0") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "Y"
            ElseIf StrComp(Char_val, "1") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "X"
            ElseIf StrComp(Char_val, "2") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "W"
            ElseIf StrComp(Char_val, "3") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "Z"
            ElseIf StrComp(Char_val, "4") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "r"
            ElseIf StrComp(Char_val, "5") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "V"
            ElseIf StrComp(Char_val, "6") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "U"
            ElseIf StrComp(Char_val, "7") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "q"
            ElseIf StrComp(Char_val, "8") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "T"
            ElseIf StrComp(Char_val, "9") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "S"
            ElseIf StrComp(Char_val, "A") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "R"
            ElseIf StrComp(Char_val, "B") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "Q"
            ElseIf StrComp(Char_val, "C") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "p"
            ElseIf StrComp(Char_val, "D") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "s"
            ElseIf StrComp(Char_val, "E") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "P"
            ElseIf StrComp(Char_val, "F") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "O"
            ElseIf StrComp(Char_val, "G") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "t"
            ElseIf StrComp(Char_val, "H") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "o"
            ElseIf StrComp(Char_val, "I") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "u"
            ElseIf StrComp(Char_val, "J") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "N"
            ElseIf StrComp(Char_val, "K") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "v"
            ElseIf StrComp(Char_val, "L") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "n"
            ElseIf StrComp(Char_val, "M") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "0"
            ElseIf StrComp(Char_val, "N") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "w"
            ElseIf StrComp(Char_val, "O") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "M"
            ElseIf StrComp(Char_val, "P") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "L"
            ElseIf StrComp(Char_val, "Q") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "9"
            ElseIf StrComp(Char_val, "R") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "m"
            ElseIf StrComp(Char_val, "S") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "K"
            ElseIf StrComp(Char_val, "T") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "l"
            ElseIf StrComp(Char_val, "U") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "J"
            ElseIf StrComp(Char_val, "V") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "k"
            ElseIf StrComp(Char_val, "W") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "j"
            ElseIf StrComp(Char_val, "X") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "8"
            ElseIf StrComp(Char_val, "Y") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "i"
            ElseIf StrComp(Char_val, "Z") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "7"
            ElseIf StrComp(Char_val, "a") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "6"
            ElseIf StrComp(Char_val, "b") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "h"
            ElseIf StrComp(Char_val, "c") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "I"
            ElseIf StrComp(Char_val, "d") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "g"
            ElseIf StrComp(Char_val, "e") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "H"
            ElseIf StrComp(Char_val, "f") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "5"
            ElseIf StrComp(Char_val, "g") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "f"
            ElseIf StrComp(Char_val, "h") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "G"
            ElseIf StrComp(Char_val, "i") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "3"
            ElseIf StrComp(Char_val, "j") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "x"
            ElseIf StrComp(Char_val, "k") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "F"
            ElseIf StrComp(Char_val, "l") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "4"
            ElseIf StrComp(Char_val, "m") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "2"
            ElseIf StrComp(Char_val, "n") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "y"
            ElseIf StrComp(Char_val, "o") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "E"
            ElseIf StrComp(Char_val, "p") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "1"
            ElseIf StrComp(Char_val, "q") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "z"
            ElseIf StrComp(Char_val, "r") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "D"
            ElseIf StrComp(Char_val, "s") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "e"
            ElseIf StrComp(Char_val, "t") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "C"
            ElseIf StrComp(Char_val, "u") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "d"
            ElseIf StrComp(Char_val, "v") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "c"
            ElseIf StrComp(Char_val, "w") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "B"
            ElseIf StrComp(Char_val, "x") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "b"
            ElseIf StrComp(Char_val, "y") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "A"
            ElseIf StrComp(Char_val, "z") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "a"
            ElseIf StrComp(Char_val, "@") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "_"
            ElseIf StrComp(Char_val, "_") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "@"
            Else
                ' Spaces, punctuation and non-ASCII characters pass through here, and Decode_Edge
                ' passes them through too, so they survive a round trip.
                Encode_Str_Val = Encode_Str_Val + Char_val

            End If
        Next

        Encode_Edge = Encode_Str_Val

    End Function

    ''' <summary>
    ''' Reverses Encode_Edge branch by branch, so Decode_Edge(Encode_Edge(s)) returns s. Example:
    ''' "6X" gives "a1". Characters outside the 64 mapped ones, and "@" and "_" after their swap,
    ''' come back as they went in.
    ''' </summary>
    Public Function Decode_Edge(Str As String)
        Decode_Edge = ""

        Dim Char_val As Char
        Dim Encode_Str_Val As String

        Encode_Str_Val = ""

        For i = 0 To Len(Str) - 1 Step 1
            Char_val = Str.Chars(i)

            ' Each test here matches the output of one Encode_Edge branch; changing a character on
            ' one side needs the same change on the other.
            If StrComp(Char_val, "Y") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "0"
            ElseIf StrComp(Char_val, "X") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "1"
            ElseIf StrComp(Char_val, "W") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "2"
            ElseIf StrComp(Char_val, "Z") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "3"
            ElseIf StrComp(Char_val, "r") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "4"
            ElseIf StrComp(Char_val, "V") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "5"
            ElseIf StrComp(Char_val, "U") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "6"
            ElseIf StrComp(Char_val, "q") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "7"
            ElseIf StrComp(Char_val, "T") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "8"
            ElseIf StrComp(Char_val, "S") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "9"
            ElseIf StrComp(Char_val, "R") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "A"
            ElseIf StrComp(Char_val, "Q") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "B"
            ElseIf StrComp(Char_val, "p") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "C"
            ElseIf StrComp(Char_val, "s") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "D"
            ElseIf StrComp(Char_val, "P") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "E"
            ElseIf StrComp(Char_val, "O") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "F"
            ElseIf StrComp(Char_val, "t") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "G"
            ElseIf StrComp(Char_val, "o") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "H"
            ElseIf StrComp(Char_val, "u") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "I"
            ElseIf StrComp(Char_val, "N") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "J"
            ElseIf StrComp(Char_val, "v") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "K"
            ElseIf StrComp(Char_val, "n") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "L"
            ElseIf StrComp(Char_val, "0") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "M"
            ElseIf StrComp(Char_val, "w") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "N"
            ElseIf StrComp(Char_val, "M") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "O"
            ElseIf StrComp(Char_val, "L") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "P"
            ElseIf StrComp(Char_val, "9") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "Q"
            ElseIf StrComp(Char_val, "m") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "R"
            ElseIf StrComp(Char_val, "K") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "S"
            ElseIf StrComp(Char_val, "l") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "T"
            ElseIf StrComp(Char_val, "J") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "U"
            ElseIf StrComp(Char_val, "k") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "V"
            ElseIf StrComp(Char_val, "j") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "W"
            ElseIf StrComp(Char_val, "8") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "X"
            ElseIf StrComp(Char_val, "i") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "Y"
            ElseIf StrComp(Char_val, "7") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "Z"
            ElseIf StrComp(Char_val, "6") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "a"
            ElseIf StrComp(Char_val, "h") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "b"
            ElseIf StrComp(Char_val, "I") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "c"
            ElseIf StrComp(Char_val, "g") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "d"
            ElseIf StrComp(Char_val, "H") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "e"
            ElseIf StrComp(Char_val, "5") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "f"
            ElseIf StrComp(Char_val, "f") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "g"
            ElseIf StrComp(Char_val, "G") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "h"
            ElseIf StrComp(Char_val, "3") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "i"
            ElseIf StrComp(Char_val, "x") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "j"
            ElseIf StrComp(Char_val, "F") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "k"
            ElseIf StrComp(Char_val, "4") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "l"
            ElseIf StrComp(Char_val, "2") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "m"
            ElseIf StrComp(Char_val, "y") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "n"
            ElseIf StrComp(Char_val, "E") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "o"
            ElseIf StrComp(Char_val, "1") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "p"
            ElseIf StrComp(Char_val, "z") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "q"
            ElseIf StrComp(Char_val, "D") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "r"
            ElseIf StrComp(Char_val, "e") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "s"
            ElseIf StrComp(Char_val, "C") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "t"
            ElseIf StrComp(Char_val, "d") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "u"
            ElseIf StrComp(Char_val, "c") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "v"
            ElseIf StrComp(Char_val, "B") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "w"
            ElseIf StrComp(Char_val, "b") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "x"
            ElseIf StrComp(Char_val, "A") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "y"
            ElseIf StrComp(Char_val, "a") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "z"
            ElseIf StrComp(Char_val, "_") = 0 Then
                ' Swaps "_" and "@" back, undoing the last two Encode_Edge branches.
                Encode_Str_Val = Encode_Str_Val + "@"
            ElseIf StrComp(Char_val, "@") = 0 Then
                Encode_Str_Val = Encode_Str_Val + "_"
            Else
                Encode_Str_Val = Encode_Str_Val + Char_val

            End If
        Next

        Decode_Edge = Encode_Str_Val

    End Function

    ''' <summary>
    ''' Undoes DoubleEncode_Edge. It keeps only the characters at indices 0, 2, 4 and so on,
    ''' dropping the filler placed after each encoded character, then runs Decode_Edge on the rest.
    ''' Example: "6`hc" keeps "6h", which decodes to "ab". With an odd length the last character is
    ''' kept.
    ''' </summary>
    Public Function DoubleDecode_Edge(str As String)
        DoubleDecode_Edge = ""

        Dim Encode_Str_Val As String
        Dim Char_val As Char

        Encode_Str_Val = ""

        Dim Div As Integer
        Dim Mul As Integer

        For i = 0 To Len(str) - 1 Step 1
            Char_val = str.Chars(i)

            ' DivRem puts the remainder of (i + 1) / 2 in Mul, so Mul is 1 exactly when i is even;
            ' only those positions are copied.
            Div = Math.DivRem(i + 1, 2, Mul)

            If Mul = 1 Then
                Encode_Str_Val = Encode_Str_Val + Char_val
            Else

            End If
        Next

        DoubleDecode_Edge = Decode_Edge(Encode_Str_Val)

    End Function


    ''' <summary>
    ''' For each character it appends Encode_Edge of that character, then a filler made from its
    ''' character code. The filler is code - 1 for an odd code and code + 1 for an even one, so the
    ''' output is twice the input length. Example: "ab" gives "6" + "`" for "a" (97, odd) and "h" +
    ''' "c" for "b" (98, even), which is "6`hc". The result builds up in the function name, so empty
    ''' input returns "".
    ''' </summary>
    Public Function DoubleEncode_Edge(Str As String)
        DoubleEncode_Edge = ""

        Dim Char_val As Char
        Dim Ascii_Val As Integer
        Dim Div As Integer
        Dim Mul As Integer

        For i = 0 To Len(Str) - 1 Step 1
            Char_val = Str.Chars(i)

            Ascii_Val = Asc(Char_val)

            Select Case True

                Case Ascii_Val = Asc("0")
                    DoubleEncode_Edge = DoubleEncode_Edge & Encode_Edge(Char_val) & Chr(Ascii_Val + 1)

                ' "z" is 122, which is even, so the Else branch would give "{"; this case uses "y"
                ' instead. "0" (48) gets "1", the same as the Else branch would give.
                Case Ascii_Val = Asc("z")
                    DoubleEncode_Edge = DoubleEncode_Edge & Encode_Edge(Char_val) & Chr(Ascii_Val - 1)

                Case Else
                    Div = Math.DivRem(Ascii_Val, 2, Mul)
                    If Mul = 1 Then
                        DoubleEncode_Edge = DoubleEncode_Edge & Encode_Edge(Char_val) & Chr(Ascii_Val - 1)
                    Else
                        DoubleEncode_Edge = DoubleEncode_Edge & Encode_Edge(Char_val) & Chr(Ascii_Val + 1)
                    End If

            End Select

        Next

    End Function

    ''' <summary>
    ''' Asks WMI for every Win32_BaseBoard instance and joins their SerialNumber values with ", ".
    ''' The calls are late-bound COM through GetObject, so this runs only on Windows with WMI
    ''' available. Example: boards "X1" and "Y2" build ", X1, Y2", which is trimmed to "X1, Y2";
    ''' with no instances the result is "".
    ''' </summary>
    Public Function SystemSerialNumber() As String

        Dim objWMIService, objItems, ojbItem As Object
        objWMIService = GetObject("WinMgmts:")
        objItems = objWMIService.InstancesOf("Win32_BaseBoard")
        Dim DriveSerialNumber As String = ""
        For Each ojbItem In objItems

            DriveSerialNumber &= ", " & ojbItem.SerialNumber

        Next
        If DriveSerialNumber.Length > 0 Then
            ' Each item adds ", " before itself, so dropping the first two characters removes the
            ' leading separator only.
            DriveSerialNumber = DriveSerialNumber.Substring(2)

        End If

        Return DriveSerialNumber

    End Function


    ''' <summary>
    ''' Connects to root\cimv2 on the local computer (".") with impersonation and queries every
    ''' Win32_Processor instance. It returns their ProcessorId values joined with ", ". A machine
    ''' with several processors gives a list, which repeats an ID when processors report the same
    ''' one; no instances give "".
    ''' </summary>
    Public Function CpuId() As String

        Dim computer As String = "."
        Dim wmi As Object = GetObject("winmgmts:" _
        & "{impersonationLevel=impersonate}!\\" _
        & computer & "\root\cimv2")
        Dim processors As Object = wmi.ExecQuery("Select * from Win32_Processor")

        Dim CPU As String = ""

        For Each cpu_info As Object In processors
            CPU = CPU & ", " & cpu_info.ProcessorId

        Next
        If CPU.Length > 0 Then
            ' Removes the leading ", " added before the first ID, as in SystemSerialNumber.
            CPU = CPU.Substring(2)
        End If
        Return CPU

    End Function

End Module
