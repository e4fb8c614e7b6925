Public Class Tests
	<Xunit.Fact>
	Sub RSComboKeepsKeyDownAndDropsKeyUp()
		Dim c As New DrareRen.DataGridViewColumns.RSCombo
		' 256 is WM_KEYDOWN with Down (40), and 257 is WM_KEYUP with Up (38), so the key-up must
		' leave PreProcessKey at 40.
		c.WindowTarget.OnMessage(Message.Create(c.Handle, 256, 40, 0))
		c.WindowTarget.OnMessage(Message.Create(c.Handle, 257, 38, 0))
		Xunit.Assert.Equal(40, c.PreProcessKey)
	End Sub

	<NineRays.Decompiler.NotDecompile>
	Class Marked
	End Class

	Class Derived
		Inherits Marked
	End Class

	<Xunit.Fact>
	Sub NotDecompileIsInherited()
		' IsDefined searches base types, so this passes only while the attribute is inheritable.
		Xunit.Assert.True(Attribute.IsDefined(GetType(Derived), GetType(NineRays.Decompiler.NotDecompile)))
	End Sub
End Class
