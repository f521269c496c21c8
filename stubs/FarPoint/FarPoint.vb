' Stand-in for the outside library FarPoint (see README.md, Stand-ins).
