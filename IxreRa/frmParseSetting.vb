' Declares an empty public class, compiled with strict conversions, required declarations and no
' local type inference.
Option Strict On
Option Explicit On
Option Infer Off

Public Class frmParseSetting
End Class
