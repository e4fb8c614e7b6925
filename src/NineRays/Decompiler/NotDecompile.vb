' Empty marker attribute, allowed once per assembly or class, inherited by subclasses.
Namespace NineRays.Decompiler
<AttributeUsage(AttributeTargets.Assembly Or AttributeTargets.Class, AllowMultiple:=False, Inherited:=True)> _
Public Class NotDecompile
	inherits Attribute
End Class
End Namespace
