''' <summary>
''' Small form with two actions. One opens a registration page in the accesso browser on the gen
''' form. The other compares two typed values with fixed strings and, on a match, runs a script in
''' that browser that opens a lookup page for the current host. Every path closes the form.
''' </summary>
Public Class valbugmenot

    Private Sub regbottbug_Click(sender As System.Object, e As System.EventArgs) Handles regbottbug.Click
        gen.accesso.Navigate("http://www.tfaforms.com/221114")
        Me.Close()
    End Sub

    Private Sub entrabott_Click(sender As System.Object, e As System.EventArgs) Handles entrabott.Click
        If bugmenot_un.Text = "41:25/FREEPW" And bugmenot_pw.Text = "UT=847.417.451.521" Then
            MsgBox("Welcome to Bugmenot!!")
            ' The script builds the lookup address from location.host; if the popup is blocked,
            ' the page itself navigates there.
            gen.accesso.Navigate("javascript:(function(){w=open(('http://www.bugmenot.com/view/'+encodeURIComponent(location.host)),'w','location=no,status=yes,menubar=no,scrollbars=yes,resizable=yes,width=500,height=400,modal=yes,dependent=yes');if(w){setTimeout('w.focus()',1000)}else{location='http://www.bugmenot.com/view/'+encodeURIComponent(location.host)}})();")
            Me.Close()
        Else
            MsgBox("I do not recognize this number")
            Me.Close()
        End If
    End Sub
End Class
