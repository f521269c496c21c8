' Stand-in for the outside library ActiveX (see README.md, Stand-ins).
