' Stand-in for the system management classes (System.Management) where they are missing: just enough for
' the program's serial port query.
' Mono's SerialPort opens a port name such as COM3 as a path relative to the working directory, so
' the ports are the entries COM<n> there that lead to a terminal device. Whatever the query, Get
' returns one object per such port, sorted by n, named like "Serial Port (COM3)".

Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher
        Inherits ComponentModel.Component
        Private Const O_RDWR As Integer = 2, O_NOCTTY As Integer = &H100, O_NONBLOCK As Integer = &H800

        Private Declare Function open Lib "libc" (path As String, flags As Integer) As Integer
        Private Declare Function isatty Lib "libc" (fd As Integer) As Integer
        Private Declare Function close Lib "libc" (fd As Integer) As Integer

        Public Sub New(scope As String, query As String) ' the query is not read: it only ever lists ports
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim ports As New SortedList(Of Integer, ManagementObject)
            Try
                For Each path In Directory.GetFileSystemEntries(Environment.CurrentDirectory, "COM*")
                    Dim name As String = IO.Path.GetFileName(path)
                    If Regex.IsMatch(name, "^COM[1-9][0-9]{0,8}$") AndAlso IsTerminal(path) Then
                        ports(Integer.Parse(name.Substring(3))) = New ManagementObject("Serial Port (" & name & ")")
                    End If
                Next
            Catch ex As Exception
                Throw New ManagementException(ex.Message, ex)
            End Try
            Return New ManagementObjectCollection(ports.Values)
        End Function

        ' Opens the path (following links) without making it the controlling terminal or waiting.
        Private Shared Function IsTerminal(path As String) As Boolean
            Dim fd As Integer = open(path, O_RDWR Or O_NOCTTY Or O_NONBLOCK)
            If fd < 0 Then Return False
            Dim tty As Boolean = isatty(fd) = 1
            close(fd)
            Return tty
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits Collections.ObjectModel.ReadOnlyCollection(Of ManagementObject)
        Implements IDisposable

        Friend Sub New(items As IList(Of ManagementObject))
            MyBase.New(items)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose ' the list holds no handles
        End Sub
    End Class

    Public Class ManagementObject
        Inherits ComponentModel.Component
        Private ReadOnly name As String

        Friend Sub New(name As String)
            Me.name = name
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return If(propertyName = "Name", name, Nothing)
            End Get
        End Property
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
