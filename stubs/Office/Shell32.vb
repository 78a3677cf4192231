' Stand-in: types and members the add-in names.
Namespace Shell32
End Namespace
