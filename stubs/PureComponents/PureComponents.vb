' Stand-in for the outside library PureComponents (see README.md, Stand-ins).
