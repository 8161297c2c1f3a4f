Imports System.Configuration
Imports Microsoft.Data.Sqlite

''' <summary>
''' Each test works on its own copy of the program's empty rptSch.db and its own INI file, in a new
''' folder that |DataDirectory| names. The connection string is the one the program's app.config sets.
''' </summary>
Friend Module TestData
    Sub New()
        Dim mSection As ClientSettingsSection = DirectCast(ConfigurationManager.GetSection("applicationSettings/ObviRa.My.MySettings"), ClientSettingsSection)
        ObviRa.My.MySettings.Default("rptSchConnectionString") = mSection.Settings.Get("rptSchConnectionString").Value.ValueXml.InnerText
    End Sub

    Friend Function NewFolder() As String
        Dim mFolder As String = Path.Combine(Path.GetTempPath(), "ObviRa.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(mFolder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "rptSch.db"), Path.Combine(mFolder, "rptSch.db"))
        ' The pool keys connections by the connection string, in which |DataDirectory| is not expanded.
        SqliteConnection.ClearAllPools()
        AppDomain.CurrentDomain.SetData("DataDirectory", mFolder)
        ObviRa.modMain.INIfileName = Path.Combine(mFolder, "ObviRa.ini")
        Return mFolder
    End Function

    ''' <summary>Runs SQL on the current copy of the database, with values as $1, $2, ...</summary>
    Friend Sub Execute(ByVal pSql As String, ByVal ParamArray pValues() As Object)
        Using mConnection As New SqliteConnection("Data Source=" & Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "rptSch.db"))
            mConnection.Open()
            Using mCommand As SqliteCommand = mConnection.CreateCommand()
                mCommand.CommandText = pSql
                For i As Integer = 0 To pValues.Length - 1
                    mCommand.Parameters.AddWithValue("$" & (i + 1), If(pValues(i), DBNull.Value))
                Next
                mCommand.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>A small PNG picture in pFolder.</summary>
    Friend Function NewPicture(ByVal pFolder As String) As String
        Dim mPicture As String = Path.Combine(pFolder, "student.png")
        Using mBitmap As New Drawing.Bitmap(30, 40)
            mBitmap.Save(mPicture, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return mPicture
    End Function

    Friend Sub AddStudent(ByVal pClass As String, ByVal pBand As String, ByVal pName As String, Optional ByVal pMarks As String = "50", Optional ByVal pImage As String = "")
        Execute("INSERT INTO PIndividual (ClassName, StudentNo, StudentName, Subject, Marks, Test, ""01"", ""120"", ImageFile, StudClass, StudBand) " &
                "VALUES ('Form', $1, $1, 'Maths', $2, 'Mid Term', 'A', 'D', $3, $4, $5)", pName, pMarks, pImage, pClass, pBand)
    End Sub
End Module
