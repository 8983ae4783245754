' Stand-in for the DevExpress libraries (not served), built on WinForms.
' Each file of this folder holds the stand-in types of one part of the library.
