' Stand-in for the outside library UnvAdapter, which cannot be had: only the members that the skin
' designer calls, written from its callers. A file holds one record a line, its items separated
' by tabs. Nothing here encrypts.
Imports System.Collections.Generic
Imports System.IO

Namespace UnvAdapter

    Public Class UnvAdapter

        Public Encryption_Enabled As Boolean
        Private Writer As StreamWriter
        Private Reader As StreamReader

        Public Class dbContainer
            Friend ReadOnly Items As New List(Of String)

            Public Sub Add_Item(ByVal Data As String)
                Items.Add(Data)
            End Sub
        End Class

        ''' <summary>
        ''' The key would serve encryption, which this stand-in does not do; it is not kept.
        ''' </summary>
        Public Sub New(ByVal Key As String)
        End Sub

        ''' <summary>
        ''' Creates or overwrites the file; False when it cannot be opened for writing.
        ''' </summary>
        Public Function Open_Write(ByVal Path As String) As Boolean
            Try
                Writer = New StreamWriter(Path, False)
                Return True
            Catch
                Return False
            End Try
        End Function

        Public Sub Write_Record(ByVal Container As dbContainer)
            Writer.WriteLine(String.Join(vbTab, Container.Items))
        End Sub

        Public Function Open_Read(ByVal Path As String) As Boolean
            Try
                Reader = New StreamReader(Path)
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Fills Items from index 0 with the next record's items, in the order they were added;
        ''' False when there is no record left.
        ''' </summary>
        Public Function Read_Record(ByVal Items() As String) As Boolean
            Dim Line As String = Reader.ReadLine()
            If Line Is Nothing Then Return False
            Tools.Tools.Parse_to_Array(Line, Items, vbTab)
            Return True
        End Function

        Public Sub Close()
            If Writer IsNot Nothing Then Writer.Dispose()
            If Reader IsNot Nothing Then Reader.Dispose()
            Writer = Nothing
            Reader = Nothing
        End Sub

    End Class

End Namespace
