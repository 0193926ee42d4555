Module Program

    ''' <summary>
    ''' The licence screen runs modally, and each step opens the next one modally, so the setup
    ''' ends when the wizard does.
    ''' </summary>
    Sub Main()
        licbrgall_en.ShowDialog()
    End Sub
End Module
