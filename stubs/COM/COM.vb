' Stand-in for the outside library COM (see README.md, Stand-ins).
