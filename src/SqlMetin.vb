Module SqlMetinModule

    ''' <summary>
    ''' Writes user text as one SQL string literal for Service.ReadData / SendData, where "▓" stands
    ''' for the single quote. A "▓" in the text is dropped and a "'" is doubled, so the text cannot
    ''' end the literal. Example: O'NEIL gives ▓O''NEIL▓.
    ''' </summary>
    Public Function SqlMetin(ByVal Textler As String) As String
        If Textler Is Nothing Then Textler = ""
        Return "▓" & Textler.Replace("▓", "").Replace("'", "''") & "▓"
    End Function

End Module
