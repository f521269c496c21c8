' Stand-in for the outside library Infragistics (see README.md, Stand-ins).
