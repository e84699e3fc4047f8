// Stand-in for the DevExpress WinForms suite: see README.md.
namespace DevExpress { }
