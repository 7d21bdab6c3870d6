''' <summary>
''' An attribute for classes or assemblies that carries one public string, Value.
''' </summary>
<AttributeUsage(AttributeTargets.Class Or AttributeTargets.Assembly)>
Public Class Skater_NET_Obfuscator_03022019162757
  Inherits Attribute
  Public Value As String
End Class
