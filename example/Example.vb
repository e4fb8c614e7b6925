<Assembly: NineRays.Decompiler.NotDecompile>
Module Example
	Sub Main()
		' DropDownList stops free text, so a selection can only come from the three items added
		' below.
		Dim c As New DrareRen.DataGridViewColumns.RSCombo With {.DropDownStyle = ComboBoxStyle.DropDownList}
		c.Items.AddRange({"One", "Two", "Three"})
		' Each selection change prints the chosen item with the combo's current PreProcessKey
		' value.
		AddHandler c.SelectedIndexChanged, Sub() Console.WriteLine(c.SelectedItem & " " & c.PreProcessKey)
		Console.WriteLine("NotDecompile found: " & Attribute.IsDefined(GetType(Example).Assembly, GetType(NineRays.Decompiler.NotDecompile)))
		Dim f As New Form
		f.Controls.Add(c)
		' Blocks until the form is closed.
		Application.Run(f)
	End Sub
End Module
