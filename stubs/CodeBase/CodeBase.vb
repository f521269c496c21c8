' Stand-in for the outside library CodeBase (see README.md, Stand-ins).
