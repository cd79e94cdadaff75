' Keeps the suite's per-user configuration as shared and instance properties over two stores: VB
' registry settings through GetSetting and SaveSetting, and the typed My.Settings file for the SQL
' Server login values and the user password. Most company, user and program values sit in a
' section whose name ends with CurrentCompanyIndex. That index must be set before those values are
' read or written, and changing it switches every such property to another company's data at once.
' The connection-string properties reread and concatenate the stored values on every call, so they
' always reflect the current state. The two ODBC subs pass null-separated attribute lists to the
' ODBC installer to add or remove data sources on the workstation.
Imports System.Runtime.InteropServices

''' <summary>
''' Per-user settings store for the suite. Most values live in the registry through GetSetting and
''' SaveSetting under DALREREL, in the sections CurrentSettings, CompanySettings&lt;n&gt; and
''' ProgramSettings&lt;n&gt;. The SQL Server login and user password live in My.Settings. The class
''' also builds ODBC connection strings and adds or removes data sources on the workstation.
''' </summary>
Public Class Profiler

    ''' <summary>
    ''' A Declare without a charset modifier marshals these strings as ANSI with a terminating null.
    ''' The function returns nonzero on success and zero on failure, and a parent handle of 0 gives
    ''' the installer no owner window.
    ''' </summary>
    Public Declare Function SQLConfigDataSource Lib "ODBCCP32.DLL" (ByVal hwndParent As Integer, ByVal fRequest As Integer, ByVal lpszDriver As String, ByVal lpszAttributes As String) As Integer
    ''' <summary>
    ''' Request code that tells SQLConfigDataSource to delete the data source named by the DSN
    ''' attribute; adding uses request code 1, which CREATE_odbc_DSN passes as a literal.
    ''' </summary>
    Public Const ODBC_REMOVE_DSN = 3   '  /* Remove data source            */
    Public Const vbAPINull& = 0 'null pointer

#Region "Current Settings"
    ''' <summary>
    ''' Selects which CompanySettings&lt;n&gt; and ProgramSettings&lt;n&gt; section the per-company
    ''' properties use. The value is appended to the section name as text, so "2" selects
    ''' CompanySettings2.
    ''' </summary>
    Public Shared Property CurrentCompanyIndex() As String
        Get
            ' GetSetting returns the default when the section or key is absent, so a fresh profile
            ' starts on company 1 without any write.
            Return GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", Value)
        End Set
    End Property
    ''' <summary>
    ''' Supplies the database name inside SQLConnection, so changing it redirects that connection
    ''' string without touching SQLCatalogName in My.Settings.
    ''' </summary>
    Public Shared Property CurrentCatalog() As String
        Get
            Return GetSetting("DALREREL", "CurrentSettings", "CurrentCatalog", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CurrentSettings", "CurrentCatalog", Value)
        End Set
    End Property

    ''' <summary>
    ''' CurrentCompany and CurrentCatalog sit in CurrentSettings, outside any company section, so
    ''' they keep their values when CurrentCompanyIndex changes unless a caller rewrites them.
    ''' </summary>
    Public Shared Property CurrentCompany() As String
        Get
            Return GetSetting("DALREREL", "CurrentSettings", "CurrentCompany", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CurrentSettings", "CurrentCompany", Value)
        End Set
    End Property
    ''' <summary>
    ''' Stored as text and converted with CInt on read; a stored value that is not a whole number
    ''' makes the getter throw rather than fall back to the default.
    ''' </summary>
    Public Shared Property NumberOfAccounts() As Integer
        Get
            Return CInt(GetSetting("DALREREL", "Currentsettings", "NumberOfAccounts", "1"))
        End Get
        Set(ByVal Value As Integer)
            Call SaveSetting("DALREREL", "CurrentSettings", "NumberOfAccounts", CStr(Value))
        End Set
    End Property
#End Region
#Region "SqlConnection Methods"

    ''' <summary>
    ''' The SQL login properties use My.Settings instead of the registry, and each setter saves at
    ''' once so the value persists even if the application ends before any later Save. Because the
    ''' setters compile, these settings are user-scoped.
    ''' </summary>
    Public Shared Property SQLServerName() As String
        Get
            Return My.Settings.SQLServerName
        End Get
        Set(ByVal Value As String)
            My.Settings.SQLServerName = Value
            My.Settings.Save()
        End Set
    End Property

    Public Shared Property SQLCatalogName() As String
        Get
            Return My.Settings.SQLCatalogName
        End Get
        Set(ByVal Value As String)
            My.Settings.SQLCatalogName = Value
            My.Settings.Save()
        End Set
    End Property

    Public Shared Property SQLUserName() As String
        Get
            Return My.Settings.SQLUserName
        End Get
        Set(ByVal Value As String)
            My.Settings.SQLUserName = Value
            My.Settings.Save()
        End Set
    End Property

    ''' <summary>
    ''' Returned exactly as stored and placed verbatim in both SQL connection strings below.
    ''' </summary>
    Public Shared Property SQLPassword() As String
        Get
            Return My.Settings.SQLPassword
        End Get
        Set(ByVal Value As String)
            My.Settings.SQLPassword = Value
            My.Settings.Save()
        End Set
    End Property


    ''' <summary>
    ''' Rebuilt on every read from SQLServerName, CurrentCatalog, SQLUserName and SQLPassword with
    ''' no quoting, so none of those values may contain a semicolon. With server "srv", catalog
    ''' "Sales", user "u" and password "p" it yields server=srv;database=Sales;user
    ''' id=u;password=p;Pooling=False. Pooling=False makes each open create a new physical
    ''' connection and each close release it.
    ''' </summary>
    Public Shared ReadOnly Property SQLConnection() As String
        Get
            Return "server=" & SQLServerName & ";database=" & CurrentCatalog & ";user id=" & SQLUserName & ";password=" & SQLPassword & ";Pooling=False"
        End Get
    End Property

    ''' <summary>
    ''' Uses the same login as SQLConnection, but the database is always PUB whatever CurrentCatalog
    ''' holds.
    ''' </summary>
    Public Shared ReadOnly Property SQLConnectionStringPUB() As String
        Get
            Return "server=" & SQLServerName & ";database=PUB;user id=" & SQLUserName & ";password=" & SQLPassword & ";Pooling=False"
        End Get
    End Property

#End Region


#Region "HP SE Properties and methods"

    ''' <summary>
    ''' The HP string properties trim on both read and write, so leading or trailing blanks never
    ''' reach callers or the registry. Each one lives in the current company's section, so the same
    ''' property returns a different value after CurrentCompanyIndex changes.
    ''' </summary>
    Public Shared Property HPIPAddress() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPIPAddress", "192.168.1.1").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPIPAddress", Value.Trim)
        End Set
    End Property
    Public Shared Property HPFtpUser() As String
        Get
            ' A non-empty default applies only while the key is unset; once an empty string has
            ' been saved, GetSetting returns that empty string instead of the default.
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPFtpUser", "mgr.tftp").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPFtpUser", Value.Trim)
        End Set
    End Property
    Public Shared Property HPFtpPass() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPFtpPass", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPFtpPass", Value.Trim)
        End Set
    End Property

    Public Shared Property HPUser() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPUser", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPUser", Value.Trim)
        End Set
    End Property

    Public Shared Property HPUserPass() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPUserPass", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPUserPass", Value.Trim)
        End Set
    End Property
    Public Shared Property HPAccount() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPAccount", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPAccount", Value.Trim)
        End Set
    End Property
    Public Shared Property HPAccountPass() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPAccountPass", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPAccountPass", Value.Trim)
        End Set
    End Property
    Public Shared Property HPGroup() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPGroup", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPGroup", Value.Trim)
        End Set
    End Property
    Public Shared Property HPGroupPass() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPGroupPass", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPGroupPass", Value.Trim)
        End Set
    End Property
    Public Shared Property HPSession() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPSession", "").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPSession", Value.Trim)
        End Set
    End Property
   
    ''' <summary>
    ''' Chooses the branch in ODBCConnection. Only the two values matched there produce a string,
    ''' and the default selects the first of them. These values are separate from the flag strings
    ''' that CREATE_odbc_DSN compares against.
    ''' </summary>
    Public Shared Property HPODBCType() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPODBCType", "ODBCse").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPODBCType", Value.Trim)
        End Set
    End Property
    ''' <summary>
    ''' Builds a logon text of the form session,user/userpass.account/accountpass,group/grouppass
    ''' directly from the registry and rereads CurrentCompanyIndex for each part. Its defaults
    ''' differ from the individual HP properties: session and user fall back to MGR, and group falls
    ''' back to PUB. Separators are written even when a password is empty, so session S, user U,
    ''' account A, group G and no passwords give S,U/.A/,G/.
    ''' </summary>
    Public Shared Property HPLogon() As String
        Get
            ' Because .Trim binds only to the last GetSetting call, just the group password is
            ' trimmed; the other parts are joined exactly as stored.
            Return GetSetting("DALREREL", "CompanySettings" & GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1"), "HPSession", "MGR") & "," _
          & GetSetting("DALREREL", "CompanySettings" & GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1"), "HPUser", "MGR") & "/" _
          & GetSetting("DALREREL", "CompanySettings" & GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1"), "HPUserPass", "") & "." _
          & GetSetting("DALREREL", "CompanySettings" & GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1"), "HPAccount", "HS61") & "/" _
          & GetSetting("DALREREL", "CompanySettings" & GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1"), "HPAccountPass", "") & "," _
          & GetSetting("DALREREL", "CompanySettings" & GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1"), "HPGroup", "PUB") & "/" _
          & GetSetting("DALREREL", "CompanySettings" & GetSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1"), "HPGroupPass", "").Trim

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    ''' <summary>
    ''' The three printer names are separate keys with the same default, LP, so an unset one does
    ''' not inherit from another.
    ''' </summary>
    Public Shared Property HPPrinter() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPPrinter", "LP").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPPrinter", Value.Trim)
        End Set
    End Property
    Public Shared Property HPPrinterL() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPPrinterL", "LP").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPPrinterL", Value.Trim)
        End Set
    End Property
    Public Shared Property HPPrinterP() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPPrinterP", "LP").Trim
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPPrinterP", Value.Trim)
        End Set
    End Property


    ''' <summary>
    ''' From here on the EDI and FTP properties are instance members, not Shared, so a caller needs
    ''' a Profiler instance. They still read the same per-company section as the shared ones, and
    ''' they are not trimmed.
    ''' </summary>
    Public Property EDI_Emails() As String
        Get
            ' The whole list is kept as one registry string; the default ends with a semicolon
            ' separator.
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "EDI_Emails", "edi@orders.example;")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "EDI_Emails", Value)
        End Set
    End Property
    ''' <summary>
    ''' The FTP and mailbox values here are saved exactly as given, so any surrounding blanks reach
    ''' whatever code uses them.
    ''' </summary>
    Public Property QRSFTPAddress() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSFTPAddress", "ftp.qrs.com")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSFTPAddress", Value)
        End Set
    End Property
    Public Property QRSFTPUser() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSFTPUser", "YOUR_QRS_FTP_USER")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSFTPUser", Value)
        End Set
    End Property
    Public Property QRSFTPPass() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSFTPPass", "YOUR_QRS_FTP_PASSWORD")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSFTPPass", Value)
        End Set
    End Property
    Public Property QRSAccount() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSAccount", "YOUR_QRS_ACCOUNT")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSAccount", Value)
        End Set
    End Property
    Public Property QRSMailbox() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSMailbox", "YOUR_QRS_MAILBOX")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSMailbox", Value)
        End Set
    End Property
    Public Property QRSMailboxPass() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSMailboxPass", "YOUR_QRS_MAILBOX_PASSWORD")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "QRSMailboxPass", Value)
        End Set
    End Property
    ''' <summary>
    ''' HPInboundFile and HPInboundJob keep their text as given, including the dots in the defaults.
    ''' </summary>
    Public Property HPInboundFile() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPInboundFile", "ibm.recvedi.edtran27")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPInboundFile", Value)
        End Set
    End Property
    Public Property HPInboundJob() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPInboundJob", "transrecv.jmjob.edtran27")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "HPInboundJob", Value)
        End Set
    End Property

#End Region

#Region "Company Methods"
    ''' <summary>
    ''' The Company and User setters append an empty string. This turns Nothing into "", so
    ''' SaveSetting always receives a string.
    ''' </summary>
    Public Shared Property CompanyAccount() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyAccount", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyAccount", Value & "")
        End Set
    End Property
    Public Shared Property CompanyName() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyName", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyName", Value & "")
        End Set
    End Property

    Public Shared Property CompanyAddress() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyAddress", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyAddress", Value & "")
        End Set
    End Property
    Public Shared Property CompanyCity() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyCity", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyCity", Value & "")
        End Set
    End Property

    Public Shared Property CompanyState() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyState", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyState", Value & "")
        End Set
    End Property

    Public Shared Property CompanyZip() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyZip", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyZip", Value & "")
        End Set
    End Property

    Public Shared Property CompanyPhone() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyPhone", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyPhone", Value & "")
        End Set
    End Property

    Public Shared Property CompanyFax() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyFax", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyFax", Value & "")
        End Set
    End Property
    Public Shared Property CompanyEmail() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyEmail", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyEmail", Value & "")
        End Set
    End Property
    Public Shared Property CompanyWebsite() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyWebsite", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "CompanyWebsite", Value & "")
        End Set
    End Property

#End Region

#Region "User Methods"

    ''' <summary>
    ''' Converted with CInt on read, so a non-numeric stored value throws; with no key stored, the
    ''' getter returns 1.
    ''' </summary>
    Public Shared Property UserID() As Integer
        Get
            Return CInt(GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "UserID", "1"))
        End Get
        Set(ByVal Value As Integer)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "UserID", Value.ToString)
        End Set
    End Property
    Public Shared Property UserName() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "UserName", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "UserName", Value & "")
        End Set
    End Property


    ''' <summary>
    ''' Like the SQL login, this value is kept in My.Settings and saved at once. It is therefore
    ''' shared across companies rather than stored per CurrentCompanyIndex.
    ''' </summary>
    Public Shared Property UserPassword() As String
        Get
            Return My.Settings.UserPassword
        End Get
        Set(ByVal Value As String)
            My.Settings.UserPassword = Value
            My.Settings.Save()
        End Set
    End Property
    Public Shared Property FullName() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "FullName", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "FullName", Value & "")
        End Set
    End Property

    Public Shared Property UserEmail() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "UserEmail", "")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "UserEmail", Value & "")
        End Set
    End Property

    ''' <summary>
    ''' Written as "True" or "False" through Boolean.ToString and read back with CBool; stored text
    ''' that CBool cannot parse throws InvalidCastException.
    ''' </summary>
    Public Shared Property IsAccountLocked() As Boolean
        Get
            Return CBool(GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "IsAccountLocked", "False"))
        End Get
        Set(ByVal Value As Boolean)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "IsAccountLocked", Value.ToString)
        End Set
    End Property

    ''' <summary>
    ''' Defaults to True while the key has never been written, so a company section with no user
    ''' data reads as an administrator.
    ''' </summary>
    Public Shared Property IsAdministrator() As Boolean
        Get
            Return CBool(GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "IsAdministrator", "True"))
        End Get
        Set(ByVal Value As Boolean)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "IsAdministrator", Value.ToString)
        End Set
    End Property

    ''' <summary>
    ''' Saved with Date.ToString and parsed with CDate, both in the current culture, so a value
    ''' written under one regional format may not parse under another. With no key stored, the
    ''' default is today's date, so the getter returns a different date each day until a value is
    ''' saved.
    ''' </summary>
    Public Shared Property DateCreated() As Date
        Get
            Return CDate(GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "DateCreated", CStr(Today())))
        End Get
        Set(ByVal Value As Date)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "DateCreated", Value.ToString)
        End Set
    End Property

#End Region

#Region "Create and remove odbc Connections"
    ''' <summary>
    ''' Picks a driver name and an attribute block by the trimmed flag, then asks the ODBC installer
    ''' to add the data source. Each attribute is a key=value pair ended by Chr(0), and the string
    ''' marshaller adds one more null to give the double-null end the installer expects.
    ''' HOUSE_NUMBER is appended to each DSN name, so "07" with flag "Access" creates ACC200007
    ''' pointing at c:\AMS2000\ams200007.mdb.
    ''' </summary>
    Public Shared Sub CREATE_odbc_DSN(ByVal ip_address As String, ByVal HOUSE_NUMBER As String, ByVal LOGON_TEXT As String, ByVal flag As String)
        Dim lpszdriver As String, lpszattribute As String
        Dim iret As Long
        lpszdriver = ""
        lpszattribute = ""
        ' The driver assignments and the attribute blocks below each test the flag separately
        ' against distinct values, so at most one driver name and one attribute block are set.
        If Trim(flag) = "HPODBCse" Then lpszdriver = "ODBCLink/SE-32 Driver ODBC3"
        If Trim(flag) = "HPMinisoft" Then lpszdriver = "HP3000 Data Access Driver"
        If Trim(flag) = "Access" Then lpszdriver = "Microsoft Access Driver (*.mdb)"
        'LOGON_TEXT = mgr.hs61,pub
        If Trim(flag) = "HPODBCse" Then
            ' LASTUSER carries the address and LOGON_TEXT in the same #mpeix/...:AMS2000,,an# form
            ' that ODBCConnection uses for its UID, and PWD is left empty.
            lpszattribute = "DSN=AMS2000" & Trim(HOUSE_NUMBER) & Chr(0) _
            & "DESCRIPTION=AMS2000" & Trim(HOUSE_NUMBER) & Chr(0) _
            & "DATABASE=AMS2000" & Chr(0) _
            & "LASTUSER=#mpeix/" & Trim(ip_address) & ":AMS2000,,an#" & Trim(LOGON_TEXT) & Chr(0) _
            & "PWD=" & Chr(0)
        End If
        If Trim(flag) = "HPMinisoft" Then
            ' Registers six databases under the PUB group and the HOUSE_NUMBER account, all with
            ' the same TWO,N,4 options. It connects to ip_address on port 30006 as user MGR with
            ' an empty password.
            lpszattribute = "DSN=AMS3000" & Trim(HOUSE_NUMBER) & Chr(0) _
            & "DESCRIPTION=AMS3000" & Trim(HOUSE_NUMBER) & Chr(0) _
            & "2DriverTable=" & Chr(0) _
            & "Database0=AMS2.PUB." & Trim(HOUSE_NUMBER) & ",TWO,N,4" & Chr(0) _
            & "Database1=AMSAUX.PUB." & Trim(HOUSE_NUMBER) & ",TWO,N,4" & Chr(0) _
            & "Database2=NABASE.PUB." & Trim(HOUSE_NUMBER) & ",TWO,N,4" & Chr(0) _
            & "Database3=EDI.PUB." & Trim(HOUSE_NUMBER) & ",TWO,N,4" & Chr(0) _
            & "Database4=EDP.PUB." & Trim(HOUSE_NUMBER) & ",TWO,N,4" & Chr(0) _
            & "Database5=DALREREL.PUB." & Trim(HOUSE_NUMBER) & ",TWO,N,4" & Chr(0) _
            & "2HostTable=" & Chr(0) _
            & "Server=" & Trim(ip_address) & Chr(0) _
            & "Server Port=30006" & Chr(0) _
            & "Jobname=MSJOB" & Chr(0) _
            & "User=MGR" & Chr(0) & "User Password=" & Chr(0) & "Account=" & Trim(HOUSE_NUMBER) & Chr(0)
        End If
        ' The profile block points at a fixed c:\AMS2000\profile.mdb, and only the DSN name and
        ' description vary with HOUSE_NUMBER.
        If Trim(flag) = "profile" Then
            lpszattribute = "DSN=profile" & Trim(HOUSE_NUMBER) & Chr(0)
            lpszattribute = lpszattribute & "DBQ=c:\AMS2000\profile.mdb" & Chr(0)
            lpszattribute = lpszattribute & "DESCRIPTION=profile" & Trim(HOUSE_NUMBER) & Chr(0)
            lpszattribute = lpszattribute & "DriverId=25" & Chr(0)
            lpszattribute = lpszattribute & "FIL=MS Access" & Chr(0)
            lpszattribute = lpszattribute & "SafeTransactions=0" & Chr(0)
            lpszattribute = lpszattribute & "UID=admin" & Chr(0)
        End If
        If Trim(flag) = "Access" Then
            ' The DSN, description and file name all carry HOUSE_NUMBER, so each value gets its
            ' own data source and its own database file.
            lpszattribute = "DSN=ACC2000" & Trim(HOUSE_NUMBER) & Chr(0)
            lpszattribute = lpszattribute & "DBQ=c:\AMS2000\ams2000" & Trim(HOUSE_NUMBER) & ".mdb" & Chr(0)
            lpszattribute = lpszattribute & "DESCRIPTION=ACC2000" & Trim(HOUSE_NUMBER) & Chr(0)
            lpszattribute = lpszattribute & "DriverId=25" & Chr(0)
            lpszattribute = lpszattribute & "FIL=MS Access" & Chr(0)
            lpszattribute = lpszattribute & "SafeTransactions=0" & Chr(0)
            lpszattribute = lpszattribute & "UID=admin" & Chr(0)
        End If
        ' Both comparisons are string ordering: ip_address must sort above a single space and
        ' HOUSE_NUMBER above the empty string. An empty value for either one skips the call and
        ' shows no message.
        If ip_address > " " And HOUSE_NUMBER > "" Then
            ' Request 1 adds the source. A zero return shows a message box; otherwise the sub ends
            ' silently and returns nothing to the caller.
            iret = SQLConfigDataSource(0, 1, lpszdriver, lpszattribute)
            If iret = 0 Then
                MsgBox("Create Failed")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Removes both HP data sources for HOUSE_NUMBER, one per driver, and keeps each result in iret
    ''' without checking it, so a missing source produces no message. The profile and ACC2000
    ''' sources are not removed here.
    ''' </summary>
    Public Shared Sub REMOVE_odbc_DSN(ByVal HOUSE_NUMBER As String)

        Dim lpszdriver As String, lpszattribute As String
        Dim iret As Long
        lpszdriver = "ODBCLink/SE-32 Driver ODBC3"
        lpszattribute = "DSN=AMS2000" & Trim(HOUSE_NUMBER) & Chr(0)
        ' The DSN name must match the AMS2000 prefix that CREATE_odbc_DSN wrote for the same
        ' HOUSE_NUMBER, or nothing is removed.
        iret = SQLConfigDataSource(0, ODBC_REMOVE_DSN, lpszdriver, lpszattribute)
        lpszdriver = "HP3000 Data Access Driver"
        lpszattribute = "DSN=AMS3000" & Trim(HOUSE_NUMBER) & Chr(0)
        iret = SQLConfigDataSource(0, ODBC_REMOVE_DSN, lpszdriver, lpszattribute)

    End Sub

    ''' <summary>
    ''' Builds the odbc connection string for the
    ''' configured HP driver type from the saved
    ''' company settings
    ''' </summary>
    Public Shared ReadOnly Property ODBCConnection() As String
        Get
            Dim LogonText As String
            ' Branches on the trimmed HPODBCType, and each branch reads the HP properties afresh,
            ' so the string matches the current company.
            Select Case HPODBCType.Trim
                Case "ODBCse"
                    LogonText = "Driver={ODBCLink/SE-32 Driver ODBC3}"
                    ' UID carries the whole host logon: the address, then after an# the session, a
                    ' fixed MGR user, the account and the group.
                    LogonText &= ";UID=#mpeix/" & HPIPAddress.Trim & ":AMS2000,,an#"
                    ' HPUser is not read in this branch, so the user part is always MGR.
                    LogonText &= HPSession.Trim & ",MGR"
                    ' Each password is added with its slash only when it is non-blank. With
                    ' session S, an empty user password, account A, account password X, group G
                    ' and no group password, the UID ends an#S,MGR.A/X,G.
                    If HPUserPass.Trim > "" Then
                        LogonText &= "/" & HPUserPass.Trim & "." & HPAccount.Trim
                    Else
                        LogonText &= "." & HPAccount.Trim
                    End If
                    If HPAccountPass.Trim > "" Then
                        LogonText &= "/" & HPAccountPass.Trim & "," & HPGroup.Trim
                    Else
                        LogonText &= "," & HPGroup.Trim
                    End If
                    ' The group password comes last, so without it the string ends at the group
                    ' name.
                    If HPGroupPass.Trim > "" Then LogonText &= "/" & HPGroupPass.Trim
                    Return LogonText
                Case "Minisoft"
                    ' Semicolon-separated key=value pairs built from the user, group and account
                    ' properties and their passwords, each already trimmed by its getter.
                    Return "DRIVER=HP3000 Data Access Driver" _
                            & ";2DriverTable=" _
                            & ";Database0=AMS2,TWO,N,4" _
                            & ";Database1=AMSAUX,TWO,N,4" _
                            & ";Database2=NABASE.PUB,TWO,N,4" _
                            & ";Database3=EDI,TWO,N,4" _
                            & ";Database4=EDP,TWO,N,4" _
                            & ";Database5=DALREREL,TWO,N,4" _
                            & ";2HostTable=" _
                            & ";Server=" & HPIPAddress _
                            & ";Server Port=30006" _
                            & ";Jobname=MSJOB" _
                            & ";User=" & HPUser _
                            & ";User Password=" & HPUserPass _
                            & " ;Group=" & HPGroup _
                            & ";Group Password=" & HPGroupPass _
                            & ";Account=" & HPAccount _
                            & ";Account Password=" & HPAccountPass
                ' No return is reached for any other HPODBCType, so the getter returns Nothing and
                ' callers get no connection string.
                Case Else
            End Select

        End Get
    End Property
    ''' <summary>
    ''' Uses the same host, port, job and login keys as the second ODBCConnection branch, but with a
    ''' single Schema0 entry instead of the Database list. It is built whatever HPODBCType holds.
    ''' </summary>
    Public Shared ReadOnly Property ODBC32Connection() As String
        Get
            Return "DRIVER=HP3000 Data Access Driver;2DriverTable=;Schema0=SAMS2," _
                   & ";2HostTable=;Server=" & HPIPAddress _
                   & ";Server Port=30006;Jobname=MSJOB;User=" & HPUser _
                   & ";User Password=" & HPUserPass & " " _
                   & ";Group=" & HPGroup & ";Group Password=" & HPGroupPass _
                   & ";Account=" & HPAccount & ";Account Password=" & HPAccountPass
        End Get
    End Property


#End Region
#Region "Windows Methods"

    ''' <summary>
    ''' The module switches live in ProgramSettings&lt;n&gt;, not CompanySettings&lt;n&gt;, and hold
    ''' text that callers compare. The registry keys TodaysOrders and TodaysWip differ from the
    ''' property names, so existing values stay tied to those keys.
    ''' </summary>
    Public Property TodayOrders() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "TodaysOrders", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "TodaysOrders", Value & "")
        End Set

    End Property

    Public Property TodayWip() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "TodaysWip", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "TodaysWip", Value & "")
        End Set

    End Property

    Public Property AMS() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "AMS", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "AMS", Value & "")
        End Set

    End Property
    ''' <summary>
    ''' Products is the one switch here whose default is not Disabled.
    ''' </summary>
    Public Property Products() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Products", "Enabeled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Products", Value & "")
        End Set

    End Property

    Public Property Commerce() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Commerce", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Commerce", Value & "")
        End Set
    End Property
    Public Property EDI() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "EDI", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "EDI", Value & "")
        End Set
    End Property
    Public Property Production() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Production", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Production", Value & "")
        End Set
    End Property

    Public Property Billing() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Billing", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Billing", Value & "")
        End Set
    End Property

    Public Property Shipping() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Shipping", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Shipping", Value & "")
        End Set
    End Property

    Public Property Accounting() As String
        Get
            Return GetSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Accounting", "Disabled")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "ProgramSettings" & CurrentCompanyIndex, "Accounting", Value & "")
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The ticket printer settings are instance members kept untrimmed in the current company
    ''' section, and all four default to LP while unset.
    ''' </summary>
    Public Property TicketPrinter() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinter", "LP")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinter", Value)
        End Set
    End Property
    Public Property TicketPrinterPaperSource() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinterPaperSource", "LP")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinterPaperSource", Value)
        End Set
    End Property
    Public Property TicketPrinterPaperSize() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinterPaperSize", "LP")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinterPaperSize", Value)
        End Set
    End Property
    Public Property TicketPrinterResolution() As String
        Get
            Return GetSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinterResolution", "LP")
        End Get
        Set(ByVal Value As String)
            Call SaveSetting("DALREREL", "CompanySettings" & CurrentCompanyIndex, "TicketPrinterResolution", Value)
        End Set
    End Property

End Class
