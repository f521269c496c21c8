' Stand-in for the outside library VFPToolkit (see README.md, Stand-ins).
