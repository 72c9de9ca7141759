// Stand-in for the bug-report mail server: an SMTP server on 127.0.0.1 (npm package smtp-server)
// that offers STARTTLS with the given certificate and accepts any login, printing its user. Each
// mail is written to a file in OUTDIR and its path printed.
// Usage: node mail.js PORT KEY.pem CERT.pem OUTDIR
const fs = require('fs');
const path = require('path');
const { SMTPServer } = require('smtp-server');

const [port, key, cert, outDir] = process.argv.slice(2);
fs.mkdirSync(outDir, { recursive: true });
let count = 0;

new SMTPServer({
  key: fs.readFileSync(key),
  cert: fs.readFileSync(cert),
  // Mono's SmtpClient speaks TLS 1.0.
  minVersion: 'TLSv1',
  ciphers: 'DEFAULT@SECLEVEL=0',
  onAuth(auth, session, callback) {
    console.log(`login: ${auth.username}`);
    callback(null, { user: auth.username });
  },
  onData(stream, session, callback) {
    const file = path.join(outDir, `mail-${Date.now()}-${++count}.eml`);
    stream.pipe(fs.createWriteStream(file)).on('finish', () => {
      console.log(`mail: ${file}`);
      callback();
    });
  },
}).listen(Number(port), '127.0.0.1');
