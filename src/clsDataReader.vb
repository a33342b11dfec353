' Keeps gear ratios, tyre sizes and engine speeds as strings and moves them to and from an XML
' file through the nested AppData type. loadfile has AppDataManager deserialize the file named by
' Filename into AppData, then copies each field into a private string that the properties expose.
' saving copies those strings back into the configData left by the last loadfile and serializes it
' over the file. Filename must be set before either call. AppDataManager also offers
' isolated-storage versions of both operations.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Xml
Imports System.IO.IsolatedStorage

Public Class clsDataReader

    ''' <summary>
    ''' g1 to g6 hold the gear ratios as text and mirror AppData.Gang1 to Gang6 in loadfile and
    ''' saving.
    ''' </summary>
    Private g1 As String
    Private g2 As String
    Private g3 As String
    Private g4 As String
    Private g5 As String
    Private g6 As String
    ''' <summary>
    ''' v1 to v6 back the Vmax properties only; loadfile and saving never copy them, so they hold
    ''' whatever a caller last set.
    ''' </summary>
    Private v1 As String
    Private v2 As String
    Private v3 As String
    Private v4 As String
    Private v5 As String
    Private v6 As String
    Private prim As String
    Private Ritz As String
    Private Kettrad As String
    Private Sekund As String
    Private Rbr As String
    Private Radd As String
    Private ReifQ As String
    Private Radumf As String
    Private Nenndz As String
    Private Maxdz As String
    Private Komment As String
    ''' <summary>
    ''' Read by both loadfile and saving. An empty or Nothing name makes the FileStream constructor
    ''' throw, and the loader reports that and falls back to the defaults.
    ''' </summary>
    Private Filenm As String
    Private ckbRadumf As Boolean

    ''' <summary>
    ''' Shared by loadfile and saving: saving writes back into whatever instance the last loadfile
    ''' got. Before any loadfile it is an empty AppData whose strings are Nothing.
    ''' </summary>
    Private configData As New AppData
    ''' <summary>
    ''' True when the last load gave back the default object, meaning the file was empty, newly
    ''' created or could not be read.
    ''' </summary>
    Private _newConfig As Boolean

    Public Property ckbRadumfang() As Boolean
        Get
            Return ckbRadumf
        End Get
        Set(ByVal value As Boolean)
            ckbRadumf = value
        End Set
    End Property

    Public Property Filename() As String
        Get
            Return Filenm
        End Get
        Set(ByVal value As String)
            Filenm = value
        End Set
    End Property

    Public Property gang1() As String
        Get
            Return g1

        End Get
        Set(ByVal value As String)
            g1 = value
        End Set
    End Property

    Public Property gang2() As String
        Get
            Return g2
        End Get
        Set(ByVal value As String)
            g2 = value
        End Set
    End Property

    Public Property gang3() As String
        Get
            Return g3
        End Get
        Set(ByVal value As String)
            g3 = value
        End Set
    End Property

    Public Property gang4() As String
        Get
            Return g4
        End Get
        Set(ByVal value As String)
            g4 = value
        End Set
    End Property

    Public Property gang5() As String
        Get
            Return g5
        End Get
        Set(ByVal value As String)
            g5 = value
        End Set
    End Property

    Public Property gang6() As String
        Get
            Return g6
        End Get
        Set(ByVal value As String)
            g6 = value
        End Set
    End Property

    Public Property Vmax1() As String
        Get
            Return v1
        End Get
        Set(ByVal value As String)
            v1 = value
        End Set
    End Property

    Public Property Vmax2() As String
        Get
            Return v2
        End Get
        Set(ByVal value As String)
            v2 = value
        End Set
    End Property

    Public Property Vmax3() As String
        Get
            Return v3
        End Get
        Set(ByVal value As String)
            v3 = value
        End Set
    End Property

    Public Property Vmax4() As String
        Get
            Return v4
        End Get
        Set(ByVal value As String)
            v4 = value
        End Set
    End Property

    Public Property Vmax5() As String
        Get
            Return v5
        End Get
        Set(ByVal value As String)
            v5 = value
        End Set
    End Property

    Public Property Vmax6() As String
        Get
            Return v6
        End Get
        Set(ByVal value As String)
            v6 = value
        End Set
    End Property

    Public Property Primaer() As String
        Get
            Return prim
        End Get
        Set(ByVal value As String)
            prim = value
        End Set
    End Property

    Public Property Ritzel() As String
        Get
            Return Ritz
        End Get
        Set(ByVal value As String)
            Ritz = value
        End Set
    End Property

    Public Property Kettenrad() As String
        Get
            Return Kettrad
        End Get
        Set(ByVal value As String)
            Kettrad = value
        End Set
    End Property

    Public Property Sekundaer() As String
        Get
            Return Sekund
        End Get
        Set(ByVal value As String)
            Sekund = value
        End Set
    End Property

    Public Property Reifenbr() As String
        Get
            Return Rbr
        End Get
        Set(ByVal value As String)
            Rbr = value
        End Set
    End Property

    Public Property Raddurchm() As String
        Get
            Return Radd
        End Get
        Set(ByVal value As String)
            Radd = value
        End Set
    End Property

    Public Property ReifenQ() As String
        Get
            Return ReifQ
        End Get
        Set(ByVal value As String)
            ReifQ = value
        End Set
    End Property

    Public Property Radumfang() As String
        Get
            Return Radumf
        End Get
        Set(ByVal value As String)
            Radumf = value
        End Set
    End Property

    Public Property Nenndrehz() As String
        Get
            Return Nenndz
        End Get
        Set(ByVal value As String)
            Nenndz = value
        End Set
    End Property

    Public Property Maxdrehz() As String
        Get
            Return Maxdz
        End Get
        Set(ByVal value As String)
            Maxdz = value
        End Set
    End Property

    Public Property Kommentar() As String
        Get
            Return Komment
        End Get
        Set(ByVal value As String)
            Komment = value
        End Set
    End Property

    Public Sub loadfile()

        Dim def As New AppData
        ' The loader returns either a newly deserialized AppData or def itself. The CType cast
        ' holds because the serializer is built from def's type.
        configData = CType(AppDataManager.LoadClientConfig(def, Filename), AppData)
        ' Is compares references, so this tells the default object apart from file content even
        ' when the file held the same values.
        _newConfig = configData Is def

        ' Each private field takes its AppData counterpart; an element missing from the file
        ' leaves that field Nothing.
        prim = configData.Primärübersetzung
        Ritz = configData.Ritzel
        Kettrad = configData.Kettenrad
        Sekund = configData.Sekundärübersetzung
        Rbr = configData.ReifenbreiteH
        Radd = configData.RaddurchmesserH
        ReifQ = configData.ReifenquerschnittH
        Radumf = configData.RadumfangH
        g1 = configData.Gang1
        g2 = configData.Gang2
        g3 = configData.Gang3
        g4 = configData.Gang4
        g5 = configData.Gang5
        g6 = configData.Gang6
        Nenndz = configData.Nenndrehzahl
        Maxdz = configData.MaxDrehzahl
        Komment = configData.Kommentar
        ckbRadumf = configData.ckbRadumfang
    End Sub

    ''' <summary>
    ''' Fills the fields of the loaded configData rather than a new AppData, so AppData fields with
    ''' no counterpart here, such as Vmax1 to Vmax6, are written back as they were read.
    ''' </summary>
    Public Sub saving()
        configData.Primärübersetzung = prim
        configData.Ritzel = Ritz
        configData.Kettenrad = Kettrad
        configData.Sekundärübersetzung = Sekund
        configData.ReifenbreiteH = Rbr
        configData.RaddurchmesserH = Radd
        configData.ReifenquerschnittH = ReifQ
        configData.RadumfangH = Radumf
        configData.Gang1 = g1
        configData.Gang2 = g2
        configData.Gang3 = g3
        configData.Gang4 = g4
        configData.Gang5 = g5
        configData.Gang6 = g6
        configData.Nenndrehzahl = Nenndz
        configData.MaxDrehzahl = Maxdz
        configData.Kommentar = Komment
        configData.ckbRadumfang = ckbRadumf
        ' The Boolean result is dropped; a failed write is reported only by the message box inside
        ' SaveClientConfig.
        AppDataManager.SaveClientConfig(configData, Filename)

    End Sub


    ''' <summary>
    ''' XmlSerializer maps each public field to an XML element of the same name and needs the
    ''' parameterless constructor this class has by default. Renaming a field therefore changes the
    ''' file format, and older files then load that value as Nothing, or False for ckbRadumfang.
    ''' </summary>
    Public Class AppData
        Public Primärübersetzung As String
        Public Ritzel As String
        Public Kettenrad As String
        Public Sekundärübersetzung As String
        Public ReifenbreiteH As String
        Public RaddurchmesserH As String
        Public ReifenquerschnittH As String
        Public RadumfangH As String
        Public Gang1 As String
        Public Gang2 As String
        Public Gang3 As String
        Public Gang4 As String
        Public Gang5 As String
        Public Gang6 As String
        Public Vmax1 As String
        Public Vmax2 As String
        Public Vmax3 As String
        Public Vmax4 As String
        Public Vmax5 As String
        Public Vmax6 As String
        Public Nenndrehzahl As String
        Public MaxDrehzahl As String
        Public Kommentar As String
        Public ckbRadumfang As Boolean


    End Class


    ''' <summary>
    ''' Shared helpers typed on Object, so any class that XmlSerializer can handle works and callers
    ''' cast the result. The plain pair takes a file path; the IS pair takes a name inside the
    ''' isolated store.
    ''' </summary>
    Public Class AppDataManager

        ''' <summary>
        ''' Loads the client configuration from the given file
        ''' as an XML document.
        ''' </summary>
        ''' <param name="initData">The default object to return if data
        ''' could not be read</param>
        ''' <param name="file">The file to read from</param>
        Public Shared Function LoadClientConfig(ByVal initData As Object, ByVal file As String) As Object

            Dim fs As FileStream = Nothing
            Dim sr As StreamReader = Nothing
            Dim alXml As XmlTextReader = Nothing

            Try
                ' OpenOrCreate with read access creates an empty file when none exists, so a first
                ' run reaches the length check below instead of failing.
                fs = New FileStream(file, FileMode.OpenOrCreate, FileAccess.Read)

                ' Returning from inside Try still runs Finally, which closes fs.
                If fs.Length = 0 Then Return initData

                sr = New StreamReader(fs, System.Text.Encoding.UTF8)
                alXml = New XmlTextReader(sr)
                ' With no resolver, DTDs and other external references in the file are not
                ' fetched.
                alXml.XmlResolver = Nothing
                alXml.WhitespaceHandling = WhitespaceHandling.All

                ' Built from the runtime type of initData, so the result has that type. Malformed
                ' XML or a non-matching root element throws InvalidOperationException, which is
                ' handled below.
                Dim reader As New XmlSerializer(initData.GetType)
                Return reader.Deserialize(alXml)

            Catch ex As Exception
                ' Any failure is shown to the user and turns into initData, the same object an
                ' empty file gives, so callers cannot tell the two apart by value.
                MsgBox("Error in reading settings: " & ex.Message, _
                    MsgBoxStyle.Exclamation, "Main")
                Return initData

            Finally
                ' Make sure to close the reader/writer and the 
                ' underlying FileStream object.
                If alXml IsNot Nothing Then alXml.Close()
                ' Closed innermost first. Each object is checked for Nothing because an exception
                ' may have been thrown before it was created.
                If sr IsNot Nothing Then sr.Close()
                If fs IsNot Nothing Then fs.Close()
            End Try

        End Function

        Public Shared Function SaveClientConfig(ByVal data As Object, ByVal file As String) As Boolean

            ' Nothing cannot be serialized, and returning here leaves the existing file untouched.
            If data Is Nothing Then
                Return False
            End If

            Dim fs As FileStream = Nothing
            Dim sw As StreamWriter = Nothing

            Try
                ' Create truncates an existing file at once, so if serialization fails partway,
                ' the old settings are already gone.
                fs = New FileStream(file, FileMode.Create, FileAccess.Write)
                sw = New StreamWriter(fs, System.Text.Encoding.UTF8)

                Dim writer As New XmlSerializer(data.GetType)
                ' Text is buffered in sw and reaches the file when sw is closed in Finally, which
                ' runs after Return True.
                writer.Serialize(sw, data)
                Return True

            Catch ex As Exception
                MsgBox("Could not save settings: " & ex.Message, _
                    MsgBoxStyle.Exclamation, "Main")
                Return False

            Finally
                ' sw is closed before fs so that its buffer is flushed into a stream that is still
                ' open.
                If sw IsNot Nothing Then sw.Close()
                If fs IsNot Nothing Then fs.Close()
            End Try

        End Function


        ''' <summary>
        ''' Same contract as LoadClientConfig, but file names an entry in the per-user, per-assembly
        ''' isolated store. The XML is read straight from the StreamReader, without the resolver
        ''' setting.
        ''' </summary>
        Public Shared Function LoadClientConfigIS(ByVal initData As Object, ByVal file As String) As Object

            Dim iso As IsolatedStorageFile = Nothing
            Dim fs As IsolatedStorageFileStream = Nothing
            Dim sr As StreamReader = Nothing

            Try
                iso = IsolatedStorageFile.GetUserStoreForAssembly()
                fs = New IsolatedStorageFileStream(file, FileMode.OpenOrCreate, FileAccess.Read, iso)

                ' A new, empty entry returns initData, just as an empty file does in
                ' LoadClientConfig.
                If fs.Length = 0 Then Return initData

                sr = New StreamReader(fs, System.Text.Encoding.UTF8)

                Dim reader As New XmlSerializer(initData.GetType)
                Return reader.Deserialize(sr)

            Catch ex As Exception
                MsgBox("Error in reading settings: " & ex.Message, _
                    MsgBoxStyle.Exclamation, "Main")
                Return initData

            Finally
                If sr IsNot Nothing Then sr.Close()
                If fs IsNot Nothing Then fs.Close()
                ' The store is closed last, after the streams opened on it.
                If iso IsNot Nothing Then iso.Close()
            End Try

        End Function

        ''' <summary>
        ''' Same contract as SaveClientConfig, but it writes into the isolated store entry instead
        ''' of a file path.
        ''' </summary>
        Public Shared Function SaveClientConfigIS(ByVal data As Object, ByVal file As String) As Boolean

            If data Is Nothing Then
                Return False
            End If

            Dim iso As IsolatedStorageFile = Nothing
            Dim fs As IsolatedStorageFileStream = Nothing
            Dim sw As StreamWriter = Nothing

            Try
                iso = IsolatedStorageFile.GetUserStoreForAssembly()
                ' Create truncates the entry before writing, as in SaveClientConfig.
                fs = New IsolatedStorageFileStream(file, FileMode.Create, FileAccess.Write, iso)
                sw = New StreamWriter(fs, System.Text.Encoding.UTF8)

                Dim writer As New XmlSerializer(data.GetType)
                writer.Serialize(sw, data)
                Return True

            Catch ex As Exception
                MsgBox("Could not save settings: " & ex.Message, _
                    MsgBoxStyle.Exclamation, "Main")
                Return False

            Finally
                If sw IsNot Nothing Then sw.Close()
                If fs IsNot Nothing Then fs.Close()
                If iso IsNot Nothing Then iso.Close()
            End Try

        End Function

    End Class

End Class
