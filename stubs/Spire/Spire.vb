' Stand-in for the outside library Spire (see README.md, Stand-ins).
