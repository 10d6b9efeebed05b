Imports System.IO

Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 프로그램 폴더들. 모두 FENVELIX.exe 옆에 있다.
    ''' </summary>
    Public Class DirectoryManager
        Public Property ProgramName As String

        ''' <summary>
        ''' Each folder property builds its path again on every read. Nothing here checks whether
        ''' the folder exists or creates it.
        ''' </summary>
        Public ReadOnly Property CONFIG As String
            Get
                Return ProgramFolder("CONFIG")
            End Get
        End Property
        Public ReadOnly Property XML As String
            Get
                Return ProgramFolder("XML")
            End Get
        End Property
        Public ReadOnly Property IMAGE As String
            Get
                Return ProgramFolder("IMAGE")
            End Get
        End Property
        Public ReadOnly Property APP32 As String
            Get
                Return ProgramFolder("APP32")
            End Get
        End Property
        Public ReadOnly Property TEMP As String
            Get
                Return ProgramFolder("TEMP")
            End Get
        End Property
        Public ReadOnly Property INPUT As String
            Get
                Return ProgramFolder("INPUT")
            End Get
        End Property
        Public ReadOnly Property OUTPUT As String
            Get
                Return ProgramFolder("OUTPUT")
            End Get
        End Property

        Private Function ProgramFolder(ByVal name As String) As String
            ' BaseDirectory is the running program's folder, not the current directory. For
            ' example, XML is always that folder plus "XML".
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
        End Function
    End Class
End Namespace
