' Backs the feature access page with PostgreSQL reads and writes and a per-session cache of
' settings. Every routine except the two decryptors goes through ExecuteSQL, which opens its own
' connection for each statement. QuerySessionStatus has to run early in a request: it stores the
' signed-in user in the session and caches the system settings there, and QueryIfSecurityAdminRole
' reads that stored user. Restricted features carry a pending request code, and unlock codes are
' decrypted with the module's fixed key and IV by the managed or the FIPS-validated class.
Imports System.Configuration
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web
Imports System.Web.SessionState
Imports Npgsql

Namespace Passwordstate

    ''' <summary>
    ''' Session, system settings, feature access and restricted features, kept in the PostgreSQL
    ''' database that the connection string "Database" in web.config names.
    ''' </summary>
    Public Module SharedFunctions

        ' This project's own key and IV for unlock codes.
        Private ReadOnly bytRegKey As Byte() = {&H3A, &H4A, &HD9, &HD3, &H33, &HCC, &H66, &H7, &H77, &HB6, &H44, &HF5, &H9, &HAA, &HA4, &H97, &H12, &HF2, &H4D, &H14, &H41, &H52, &HA1, &H59, &H2E, &H7A, &H3C, &H2C, &HC4, &H4E, &H5C, &HB7}
        ''' <summary>
        ''' A 32-byte key and a 16-byte IV, which is a 256-bit AES key and one 128-bit block, so
        ''' both decryptors accept them.
        ''' </summary>
        Private ReadOnly bytRegIV As Byte() = {&HC8, &H17, &HBB, &H19, &H8, &HD5, &H8B, &H74, &H5E, &H68, &HE4, &HCA, &H8D, &H12, &H9, &H9B}

        ''' <summary>
        ''' HttpContext.Current is read on each use, so these routines work only inside a request
        ''' that has session state. Outside one, Current is Nothing and the access throws.
        ''' </summary>
        Private ReadOnly Property Session As HttpSessionState
            Get
                Return HttpContext.Current.Session
            End Get
        End Property

        Private Function ExecuteSQL(strSQL As String, ParamArray parameters As NpgsqlParameter()) As DataTable

            Using conn As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database").ConnectionString)
                conn.Open()
                Using cmd As New NpgsqlCommand(strSQL, conn)
                    cmd.Parameters.AddRange(parameters)
                    Dim dt As New DataTable
                    Using reader = cmd.ExecuteReader()
                        dt.Load(reader)
                    End Using
                    Return dt
                End Using
            End Using

        End Function

        ''' <summary>
        ''' A new session takes the signed-in user's name and loads the system settings. With no
        ''' signed-in user the request ends with 401.
        ''' </summary>
        Public Sub QuerySessionStatus(strPagePath As String)

            ' This runs once per session. After UserID is set the settings are not read again, so
            ' a change in system_settings reaches an existing session only where an update routine
            ' also writes the session copy.
            If Session("UserID") IsNot Nothing Then Exit Sub

            Dim strUserID As String = HttpContext.Current.Request.ServerVariables("REMOTE_USER")
            ' Response.End stops the request by throwing ThreadAbortException, so an anonymous
            ' request never stores a user.
            If String.IsNullOrEmpty(strUserID) Then
                HttpContext.Current.Response.StatusCode = 401
                HttpContext.Current.Response.End()
            End If

            Session("UserID") = strUserID
            QuerySystemSettings()

        End Sub

        Public Function ReturnCSSStyling() As String

            ' Rows(0) requires system_settings to hold at least one row and throws on an empty
            ' result.
            Dim dt As DataTable = ExecuteSQL("SELECT css_styling FROM system_settings")
            Return "<style type=""text/css"">" & dt.Rows(0).Item("css_styling").ToString & "</style>"

        End Function

        Public Function QueryIfSecurityAdminRole(strRoleName As String) As Boolean

            ' The result is True when at least one row matches, so duplicate role rows change
            ' nothing. The user comes from the session, so QuerySessionStatus must already have
            ' run.
            Return ExecuteSQL("SELECT 1 FROM security_admin_roles WHERE user_id = @user AND role_name = @role",
                New NpgsqlParameter("user", CStr(Session("UserID"))), New NpgsqlParameter("role", strRoleName)).Rows.Count > 0

        End Function

        Public Function QueryFeaturesAccess(strFeatureName As String, strUserID As String) As Boolean

            Return ExecuteSQL("SELECT 1 FROM feature_access WHERE feature_name = @feature AND user_id = @user",
                New NpgsqlParameter("feature", strFeatureName), New NpgsqlParameter("user", strUserID)).Rows.Count > 0

        End Function

        Public Sub QuerySystemSettings()

            ' The subquery gives NULL when no MultipleTabs row exists, and ToString turns that
            ' into an empty string. PostgreSQL raises an error if two rows have that name.
            Dim dr As DataRow = ExecuteSQL("SELECT fips_mode, disable_menus_with_no_access, allow_disable_add_pl_wizard, " &
                "(SELECT field_value FROM restricted_features WHERE field_name = @name) AS multiple_tabs FROM system_settings",
                New NpgsqlParameter("name", "MultipleTabs")).Rows(0)

            ' fips_mode is kept as a Boolean, and CBool throws on NULL. The other three are kept
            ' as strings, so a boolean gives "True" or "False" and a NULL gives an empty string.
            Session("FIPSMode") = CBool(dr.Item("fips_mode"))
            Session("DisableMenusWithNoAccess") = dr.Item("disable_menus_with_no_access").ToString
            Session("AllowDisableAddPLWizard") = dr.Item("allow_disable_add_pl_wizard").ToString
            Session("MultipleTabs") = dr.Item("multiple_tabs").ToString

        End Sub

        Public Sub QueryRemoteSessionLauncherGatewaySettings()

            ' These values are read on every call rather than cached, so they follow the table
            ' within a session.
            Dim dr As DataRow = ExecuteSQL("SELECT hide_rsl_controls, session_recording_warning, hide_client_buttons_remote_sites FROM system_settings").Rows(0)

            Session("HideRSLControls") = dr.Item("hide_rsl_controls").ToString
            Session("SessionRecordingWarning") = dr.Item("session_recording_warning").ToString
            Session("HideClientButtonsRemoteSites") = dr.Item("hide_client_buttons_remote_sites").ToString

        End Sub

        Public Sub UpdateRemoteSessionLauncherFeatures(blHideRSLControls As Boolean, blSessionRecordingWarning As Boolean, blHideClientButtonsRemoteSites As Boolean)

            ' There is no WHERE clause, so every row of system_settings takes the three values.
            ExecuteSQL("UPDATE system_settings SET hide_rsl_controls = @hide, session_recording_warning = @warning, hide_client_buttons_remote_sites = @buttons",
                New NpgsqlParameter("hide", blHideRSLControls), New NpgsqlParameter("warning", blSessionRecordingWarning), New NpgsqlParameter("buttons", blHideClientButtonsRemoteSites))

        End Sub

        ''' <summary>
        ''' The page seeds its list from the session copy, so that is updated too.
        ''' </summary>
        Public Sub UpdateDisableMenusWithNoAccess(blValue As Boolean)

            ExecuteSQL("UPDATE system_settings SET disable_menus_with_no_access = @value", New NpgsqlParameter("value", blValue))
            ' This keeps the same "True" or "False" form that QuerySystemSettings stores.
            Session("DisableMenusWithNoAccess") = blValue.ToString

        End Sub

        Public Sub UpdateAllowDisableAddPLWizard(blValue As Boolean)

            ' Only the table changes, and Session("AllowDisableAddPLWizard") keeps the value read
            ' when the session began.
            ExecuteSQL("UPDATE system_settings SET allow_disable_add_pl_wizard = @value", New NpgsqlParameter("value", blValue))

        End Sub

        ''' <summary>
        ''' One row a restricted feature: FieldName, FieldValue (a Boolean) and GUID, the pending
        ''' request code, which is empty when there is none.
        ''' </summary>
        Public Function QueryRestrictedFeatures() As DataTable

            ' The aliases are quoted so that PostgreSQL keeps their mixed case instead of folding
            ' it to lower case. A NULL request_guid comes back as DBNull.
            Return ExecuteSQL("SELECT field_name AS ""FieldName"", field_value AS ""FieldValue"", request_guid AS ""GUID"" FROM restricted_features")

        End Function

        Public Sub RequestCode(strFeatureName As String, strGUID As String)

            ExecuteSQL("UPDATE restricted_features SET request_guid = @guid WHERE field_name = @name",
                New NpgsqlParameter("guid", strGUID), New NpgsqlParameter("name", strFeatureName))

        End Sub

        Public Sub ClearAllRequestCodes()

            ExecuteSQL("UPDATE restricted_features SET request_guid = NULL")

        End Sub

        Public Sub UpdateRestrictedFeature(strFeatureName As String, blValue As Boolean)

            ' The same statement that sets the value also clears that feature's pending code. A
            ' name with no row changes nothing and raises no error.
            ExecuteSQL("UPDATE restricted_features SET field_value = @value, request_guid = NULL WHERE field_name = @name",
                New NpgsqlParameter("value", blValue), New NpgsqlParameter("name", strFeatureName))

        End Sub

        Public Function DecryptRegKey(bytEncrypted As Byte()) As String

            ' RijndaelManaged defaults to a 128-bit block, CBC mode and PKCS7 padding, the same as
            ' AesCryptoServiceProvider, so both decrypt the same bytes alike.
            Using rijndael As New RijndaelManaged()
                Return Decrypt(rijndael, bytEncrypted)
            End Using

        End Function

        ''' <summary>
        ''' The same decryption with FIPS-validated classes only.
        ''' </summary>
        Public Function DecryptRegKey_FIPS(bytEncrypted As Byte()) As String

            Using aes As New AesCryptoServiceProvider()
                Return Decrypt(aes, bytEncrypted)
            End Using

        End Function

        ''' <summary>
        ''' Bytes that don't decrypt give the error's message, which matches no request GUID.
        ''' </summary>
        Private Function Decrypt(algorithm As SymmetricAlgorithm, bytEncrypted As Byte()) As String

            Try
                ' The explicit key and IV replace the random ones the algorithm object generated.
                ' Bytes that pass the padding check still decode to some string, with invalid
                ' UTF-8 replaced. A Nothing array fails on .Length, and that exception is not
                ' caught here.
                Using decryptor As ICryptoTransform = algorithm.CreateDecryptor(bytRegKey, bytRegIV)
                    Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(bytEncrypted, 0, bytEncrypted.Length))
                End Using
            Catch ex As CryptographicException
                ' Only CryptographicException becomes a string, and any other exception reaches
                ' the caller.
                Return ex.Message
            End Try

        End Function

    End Module

End Namespace
