' Stand-in for Epson printer StatusAPI (com.epson.pos.driver): printer status and MICR: only the members the project calls or its designer files set.
