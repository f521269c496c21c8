' Stand-in for the outside library Rebex (see README.md, Stand-ins).
