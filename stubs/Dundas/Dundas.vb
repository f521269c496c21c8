' Stand-in for the outside library Dundas (see README.md, Stand-ins).
