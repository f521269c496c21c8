' Stand-in for the outside library DynamicPDF (see README.md, Stand-ins).
