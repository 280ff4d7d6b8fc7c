Partial Class Form1
    Sub New()
        For Each p In GetType(Form1).GetProperties(Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            ' Each declared non-public instance property must have a Control type with a
            ' parameterless constructor.
            Dim c As Control = Activator.CreateInstance(p.PropertyType)
            c.Name = p.Name
            If Not TypeOf c Is TextBox Then c.Text = p.Name
            ' Stacks controls vertically, so the third control added gets Top 50.
            c.Top = Controls.Count * 25
            Controls.Add(c)
            p.SetValue(Me, c)
        Next
        AutoSize = True
    End Sub
End Class
