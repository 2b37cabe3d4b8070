' Part of the SQL Server stand-in: the rewrites that SQLite needs for the adapters' T-SQL and the schema script.
Imports System.Collections.Generic
Imports System.Text
Imports System.Text.RegularExpressions

Public Module SqlTranslator

    ' Splits a batch on the semicolons that stand outside quotes and brackets.
    Public Function SplitStatements(batch As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim closing As Char = Nothing
        For Each c As Char In batch
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                AddStatement(statements, current)
                Continue For
            End If
            current.Append(c)
        Next
        AddStatement(statements, current)
        Return statements
    End Function

    Private Sub AddStatement(statements As List(Of String), current As StringBuilder)
        Dim text As String = Regex.Replace(current.ToString(), "^\s*(--[^\n]*\n\s*)*", "").Trim()
        If text.Length > 0 Then statements.Add(text)
        current.Clear()
    End Sub

    ' T-SQL to SQLite: no dbo schema, last_insert_rowid() for SCOPE_IDENTITY(), and an identity key
    ' becomes SQLite's own auto-increment key.
    Public Function Rewrite(statement As String) As String
        Dim sql As String = Regex.Replace(statement, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\w+\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+NOT\s+NULL\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
    End Function

    ' The TDS command code that a DONE token carries for a statement, by its first word.
    Public Function CommandCode(statement As String) As UShort
        Select Case Regex.Match(statement, "^\w+").Value.ToUpperInvariant()
            Case "SELECT" : Return &HC1US
            Case "INSERT" : Return &HC3US
            Case "DELETE" : Return &HC4US
            Case "UPDATE" : Return &HC5US
            Case Else : Return 0US
        End Select
    End Function

End Module
