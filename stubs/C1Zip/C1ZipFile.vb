' Stand-in for C1.C1Zip (C1ZipFile and its Entries), written for this project on the framework's
' System.IO.Compression: each Add writes the entry into the zip file at once.
Imports System.IO
Imports System.IO.Compression

Namespace C1.C1Zip

    Public Class C1ZipFile
        Private fileName As String
        Public ReadOnly Property Entries As C1ZipEntryCollection

        Public Sub New()
            Entries = New C1ZipEntryCollection(Me)
        End Sub

        ''' <summary>Makes a new, empty zip file (an existing one is replaced) and opens it.</summary>
        Public Sub Create(fileName As String)
            Using ZipFile.Open(fileName, ZipArchiveMode.Create)
            End Using
            Me.fileName = fileName
        End Sub

        Friend Sub AddFile(sourceFile As String, entryName As String)
            If fileName Is Nothing Then Throw New InvalidOperationException("No zip file is open.")
            Using zip = ZipFile.Open(fileName, ZipArchiveMode.Update)
                zip.CreateEntryFromFile(sourceFile, entryName)
            End Using
        End Sub
    End Class

    Public Class C1ZipEntryCollection
        Private ReadOnly owner As C1ZipFile

        Friend Sub New(owner As C1ZipFile)
            Me.owner = owner
        End Sub

        ''' <summary>Adds a file under its own name (without folder).</summary>
        Public Sub Add(fileName As String)
            owner.AddFile(fileName, Path.GetFileName(fileName))
        End Sub
    End Class

End Namespace
