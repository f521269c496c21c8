' Stand-in for the outside library Apollo (see README.md, Stand-ins).
