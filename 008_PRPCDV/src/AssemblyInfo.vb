' Informações do executável: o título e o produto dão o nome da janela principal, e a versão
' (Major.Minor.Build, lida pelo menu Versão, e Revision, lida por GeralPRP.AppVersion) é a 1.00.0407.
<Assembly: System.Reflection.AssemblyTitle("GID Desmanches")>
<Assembly: System.Reflection.AssemblyDescription("Controle de estoque dos desmanches de veículos")>
<Assembly: System.Reflection.AssemblyCompany("TELTALIX")>
<Assembly: System.Reflection.AssemblyProduct("GID Desmanches")>
<Assembly: System.Reflection.AssemblyCopyright("Copyright © 1997, TELTALIX")>
<Assembly: System.Reflection.AssemblyVersion("1.0.407.407")>
<Assembly: System.Reflection.AssemblyFileVersion("1.0.407.407")>
