' Stand-in for the DevExpress WinForms library: a small replacement built on plain Windows Forms controls,
' holding only the types and members that TouchFNB uses. It is not the vendor's library.
