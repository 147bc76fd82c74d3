// Stand-in servers for the outside services that the VelleZa wizard calls, on 127.0.0.1 only:
// - SMTP on port 587 (STARTTLS, any login accepted: the mail host's sign-in is not rebuilt);
//   each mail received is stored, decoded, as one file in MAIL_DIR (default ./mails).
// - HTTP on HTTP_PORT (default 8080): /ip answers with the caller's address (the "what is my IP"
//   service); /licence is the licence server, which always refuses and never sends a key.
const fs = require('fs');
const http = require('http');
const path = require('path');
const { SMTPServer } = require('smtp-server');
const { simpleParser } = require('mailparser');

const mailDir = process.env.MAIL_DIR || path.join(__dirname, 'mails');
const tlsDir = path.join(__dirname, 'tls');
fs.mkdirSync(mailDir, { recursive: true });
let count = 0;

const smtp = new SMTPServer({
  key: fs.readFileSync(path.join(tlsDir, 'localhost.key')),
  cert: fs.readFileSync(path.join(tlsDir, 'localhost.crt')),
  // Mono's SmtpClient speaks TLS 1.0 only.
  minVersion: 'TLSv1',
  ciphers: 'DEFAULT@SECLEVEL=0',
  onAuth(auth, session, callback) {
    callback(null, { user: auth.username });
  },
  onData(stream, session, callback) {
    simpleParser(stream).then((mail) => {
      const name = `${Date.now()}-${++count}.txt`;
      const text = `Subject: ${mail.subject}\nFrom: ${mail.from && mail.from.text}\nTo: ${mail.to && mail.to.text}\n\n${mail.text}`;
      fs.writeFileSync(path.join(mailDir, name), text);
      callback();
    }, callback);
  },
});
// .ci/run waits for this line: both servers listen.
let listening = 0;
const ready = () => { if (++listening === 2) console.log('ready'); };
smtp.listen(587, '127.0.0.1', ready);

http.createServer((req, res) => {
  if (req.url.startsWith('/ip')) {
    res.end(req.socket.remoteAddress);
  } else {
    res.statusCode = 403;
    res.end();
  }
}).listen(Number(process.env.HTTP_PORT || 8080), '127.0.0.1', ready);
