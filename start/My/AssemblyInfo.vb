' The product name that Application.ProductName gives the titles of the program's questions.
<Assembly: System.Reflection.AssemblyProduct("Pflegeprogramm")>
