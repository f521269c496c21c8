' Stand-in for the outside library C1 (see README.md, Stand-ins).
