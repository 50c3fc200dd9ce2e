-- Base de datos de Control Interno COSO III: esquema, vistas y datos iniciales (sqlite3 COSO3DB.db < COSO3DB.sql).

CREATE TABLE CosoApp (
    versionBase INTEGER
);

CREATE TABLE Componentes (
    Id INTEGER PRIMARY KEY,
    Componente TEXT
);

CREATE TABLE Principios (
    Id INTEGER PRIMARY KEY,
    nombreCorto TEXT,
    descripcion TEXT,
    idComponente INTEGER
);

CREATE TABLE PuntoInteres (
    Id INTEGER PRIMARY KEY,
    nombreCorto TEXT,
    descripcion TEXT,
    estado INTEGER,
    idPrincipio INTEGER
);

CREATE TABLE EvaluacionPuntoInteres (
    Id INTEGER PRIMARY KEY,
    idPuntoInteres INTEGER,
    NivelMadurez TEXT,
    Presente TEXT,
    Funcionamiento TEXT,
    ResumenControles TEXT,
    Referencias TEXT
);

CREATE TABLE PrincipioEvaluado (
    Id INTEGER PRIMARY KEY,
    idComponente INTEGER,
    idPrincipio INTEGER,
    explicacion TEXT,
    presente TEXT,
    explicacionPresente TEXT,
    funciona TEXT,
    explicacionFuncionamiento TEXT,
    nivelMadurez TEXT
);

-- A component's evaluated principles are read through this index, so they come in principle
-- order, the order of the report template's rows.
CREATE INDEX PrincipioEvaluadoPorComponente ON PrincipioEvaluado (idComponente, idPrincipio);

CREATE TABLE ComponenteEvaluado (
    Id INTEGER PRIMARY KEY,
    idComponente INTEGER,
    NivelMadurez TEXT,
    Explicacion TEXT,
    Presente TEXT,
    PresenteExplicacion TEXT,
    Funcionamiento TEXT,
    FuncionamientoExplicacion TEXT,
    numeroNivel INTEGER
);

CREATE TABLE EvaluacionGeneral (
    Id INTEGER PRIMARY KEY,
    Operaciones TEXT,
    Informacion TEXT,
    Cumplimiento TEXT,
    MadurezSistema TEXT,
    FuncionanJuntos TEXT,
    esEfectivo TEXT,
    Fundamentos TEXT,
    Ministerio TEXT,
    Servicio TEXT,
    Subservicio TEXT
);

CREATE TABLE DeficienciasControl (
    Id INTEGER PRIMARY KEY,
    idComponente INTEGER,
    idPrincipio INTEGER,
    idPuntoInteres INTEGER,
    correlativo INTEGER,
    descripcion TEXT,
    ConsideracionGravedad TEXT,
    esGrave TEXT,
    planMedidas TEXT,
    planFecha TEXT,
    planResponsable TEXT,
    Comentarios TEXT,
    DeficienciaRelacionada TEXT,
    NivelMadurez TEXT,
    Resumen TEXT,
    Referencia TEXT
);

CREATE VIEW ver_Componente AS
    SELECT Componentes.Id AS id, Componentes.Componente AS Componente
    FROM Componentes
    ORDER BY Componentes.Id;

CREATE VIEW VerDeficienciasControlInterno AS
    SELECT DeficienciasControl.Id AS Id,
           Componentes.Componente AS Componente,
           Principios.nombreCorto AS Principio,
           PuntoInteres.nombreCorto AS "Punto de Interes",
           DeficienciasControl.correlativo AS "N°",
           DeficienciasControl.descripcion AS "Descripción",
           DeficienciasControl.ConsideracionGravedad AS "Consideraciones acerca de la gravedad",
           DeficienciasControl.esGrave AS "es Grave",
           DeficienciasControl.planMedidas AS "Medidas Correctivas",
           strftime(DeficienciasControl.planFecha) AS Fecha,
           DeficienciasControl.planResponsable AS Responsables,
           DeficienciasControl.Comentarios AS Comentarios,
           DeficienciasControl.DeficienciaRelacionada AS DeficienciaRelacionada
    FROM ((Componentes INNER JOIN DeficienciasControl ON Componentes.Id = DeficienciasControl.idComponente)
          INNER JOIN Principios ON (Componentes.Id = Principios.idComponente) AND (DeficienciasControl.idPrincipio = Principios.Id))
          INNER JOIN PuntoInteres ON (Principios.Id = PuntoInteres.idPrincipio) AND (DeficienciasControl.idPuntoInteres = PuntoInteres.Id)
    ORDER BY DeficienciasControl.correlativo, DeficienciasControl.Id;

INSERT INTO CosoApp (versionBase) VALUES (1);

INSERT INTO Componentes (Id, Componente) VALUES
    (1, 'Entorno de Control'),
    (2, 'Evaluación de Riesgos'),
    (3, 'Actividades de Control'),
    (4, 'Información y Comunicación'),
    (5, 'Actividades de Supervisión');

INSERT INTO Principios (Id, nombreCorto, descripcion, idComponente) VALUES
    (1, 'Principio 1', 'La organización demuestra compromiso con la integridad y los valores éticos.', 1),
    (2, 'Principio 2', 'El consejo o la máxima autoridad demuestra independencia de la dirección y supervisa el desarrollo y el funcionamiento del control interno.', 1),
    (3, 'Principio 3', 'La dirección establece, con la supervisión del consejo, las estructuras, las líneas de reporte y las autoridades y responsabilidades apropiadas para lograr los objetivos.', 1),
    (4, 'Principio 4', 'La organización demuestra compromiso para atraer, desarrollar y retener a personas competentes, en línea con sus objetivos.', 1),
    (5, 'Principio 5', 'La organización hace que las personas rindan cuentas de sus responsabilidades de control interno en la consecución de los objetivos.', 1),
    (6, 'Principio 6', 'La organización define los objetivos con claridad suficiente para permitir la identificación y evaluación de los riesgos relacionados con ellos.', 2),
    (7, 'Principio 7', 'La organización identifica los riesgos para el logro de sus objetivos en toda la entidad y los analiza como base para determinar cómo deben gestionarse.', 2),
    (8, 'Principio 8', 'La organización considera la posibilidad de fraude al evaluar los riesgos para el logro de los objetivos.', 2),
    (9, 'Principio 9', 'La organización identifica y evalúa los cambios que podrían afectar de forma importante al sistema de control interno.', 2),
    (10, 'Principio 10', 'La organización selecciona y desarrolla actividades de control que contribuyen a reducir a niveles aceptables los riesgos para el logro de los objetivos.', 3),
    (11, 'Principio 11', 'La organización selecciona y desarrolla actividades generales de control sobre la tecnología para apoyar el logro de los objetivos.', 3),
    (12, 'Principio 12', 'La organización despliega las actividades de control mediante políticas que establecen lo que se espera y procedimientos que ponen esas políticas en práctica.', 3),
    (13, 'Principio 13', 'La organización obtiene o genera y utiliza información relevante y de calidad para apoyar el funcionamiento del control interno.', 4),
    (14, 'Principio 14', 'La organización comunica internamente la información, incluidos los objetivos y las responsabilidades de control interno, necesaria para apoyar su funcionamiento.', 4),
    (15, 'Principio 15', 'La organización se comunica con los grupos de interés externos sobre los asuntos que afectan al funcionamiento del control interno.', 4),
    (16, 'Principio 16', 'La organización selecciona, desarrolla y realiza evaluaciones continuas o independientes para comprobar que los componentes del control interno están presentes y funcionando.', 5),
    (17, 'Principio 17', 'La organización evalúa y comunica oportunamente las deficiencias de control interno a los responsables de corregirlas, incluida la alta dirección y el consejo cuando corresponde.', 5);

INSERT INTO PuntoInteres (Id, nombreCorto, descripcion, estado, idPrincipio) VALUES
    -- Principio 1
    (1, 'Establece el tono desde la dirección', 'La máxima autoridad y la dirección muestran con sus instrucciones, acciones y conducta la importancia de la integridad y los valores éticos.', 0, 1),
    (2, 'Establece normas de conducta', 'Las expectativas sobre integridad y valores éticos constan en normas de conducta que el personal y los terceros vinculados conocen y comprenden.', 0, 1),
    (3, 'Evalúa la adhesión a las normas de conducta', 'Existen procesos para evaluar si las personas y los equipos actúan conforme a las normas de conducta esperadas.', 0, 1),
    (4, 'Corrige las desviaciones oportunamente', 'Las desviaciones de las normas de conducta se detectan y se corrigen de forma oportuna y coherente.', 0, 1),
    -- Principio 2
    (5, 'Establece responsabilidades de supervisión', 'El consejo o la máxima autoridad identifica y acepta sus responsabilidades de supervisión según los requisitos y expectativas establecidos.', 0, 2),
    (6, 'Aplica experiencia relevante', 'El consejo define, mantiene y evalúa periódicamente las capacidades de sus miembros para cuestionar a la dirección y actuar en consecuencia.', 0, 2),
    (7, 'Actúa con independencia', 'El consejo cuenta con miembros suficientes que son independientes de la dirección y objetivos en sus evaluaciones y decisiones.', 0, 2),
    (8, 'Supervisa el sistema de control interno', 'El consejo supervisa el diseño, la implementación y el funcionamiento del control interno que realiza la dirección en los cinco componentes.', 0, 2),
    -- Principio 3
    (9, 'Considera todas las estructuras de la entidad', 'La dirección y el consejo consideran las distintas estructuras de la entidad, incluidas unidades operativas y proveedores de servicios externos, para lograr los objetivos.', 0, 3),
    (10, 'Establece líneas de reporte', 'La dirección diseña y evalúa las líneas de reporte de cada estructura para ejercer la autoridad, cumplir responsabilidades y hacer fluir la información.', 0, 3),
    (11, 'Define, asigna y limita autoridades y responsabilidades', 'La dirección y el consejo delegan autoridad, definen responsabilidades y segregan funciones en los distintos niveles de la organización.', 0, 3),
    -- Principio 4
    (12, 'Establece políticas y prácticas de competencia', 'Las políticas y prácticas reflejan las competencias que se esperan del personal para apoyar el logro de los objetivos.', 0, 4),
    (13, 'Evalúa la competencia y corrige carencias', 'El consejo y la dirección evalúan la competencia del personal y de los proveedores externos y toman medidas ante las carencias detectadas.', 0, 4),
    (14, 'Atrae, desarrolla y retiene personas', 'La organización brinda orientación, formación y acompañamiento para atraer, desarrollar y retener personal suficiente y competente.', 0, 4),
    (15, 'Planifica y prepara la sucesión', 'La dirección y el consejo preparan planes de contingencia para cubrir las responsabilidades importantes para el control interno.', 0, 4),
    -- Principio 5
    (16, 'Exige rendición de cuentas mediante estructuras y responsabilidades', 'La dirección y el consejo comunican las responsabilidades de control interno, piden cuentas por ellas y aplican medidas correctivas cuando es necesario.', 0, 5),
    (17, 'Establece medidas de desempeño, incentivos y recompensas', 'Las medidas de desempeño, los incentivos y las recompensas son adecuados y consideran el logro de objetivos de corto y largo plazo.', 0, 5),
    (18, 'Revisa la vigencia de medidas, incentivos y recompensas', 'Los incentivos y recompensas se alinean con las responsabilidades de control interno y se revisa que sigan siendo pertinentes.', 0, 5),
    (19, 'Considera las presiones excesivas', 'Al asignar responsabilidades, fijar medidas de desempeño y evaluar resultados se consideran y ajustan las presiones asociadas al logro de los objetivos.', 0, 5),
    (20, 'Evalúa el desempeño y recompensa o sanciona', 'Se evalúa el cumplimiento de las responsabilidades de control interno, incluida la conducta, y se aplican recompensas o medidas disciplinarias según corresponda.', 0, 5),
    -- Principio 6
    (21, 'Operaciones: refleja las decisiones de la dirección', 'Los objetivos operativos reflejan las decisiones de la dirección sobre la estructura, el sector y el desempeño de la entidad.', 0, 6),
    (22, 'Operaciones: considera la tolerancia al riesgo', 'La dirección considera los niveles aceptables de variación en el logro de los objetivos operativos.', 0, 6),
    (23, 'Operaciones: incluye metas de desempeño operativo y financiero', 'La organización refleja en sus objetivos el nivel de desempeño operativo y financiero que desea alcanzar.', 0, 6),
    (24, 'Operaciones: sirve de base para asignar recursos', 'La dirección usa los objetivos operativos como base para asignar los recursos necesarios para lograr el desempeño esperado.', 0, 6),
    (25, 'Información financiera externa: cumple las normas contables', 'Los objetivos de información financiera son coherentes con las normas contables aplicables a la entidad.', 0, 6),
    (26, 'Información financiera externa: considera la materialidad', 'La dirección considera la materialidad en la presentación de los estados financieros.', 0, 6),
    (27, 'Información financiera externa: refleja las actividades', 'La información financiera externa refleja las transacciones y hechos subyacentes de la entidad.', 0, 6),
    (28, 'Información no financiera e interna: cumple normas y marcos', 'Los objetivos de información no financiera e interna son coherentes con las normas y marcos externos aplicables y con las decisiones de la dirección.', 0, 6),
    (29, 'Información no financiera e interna: considera la precisión requerida', 'La dirección refleja en sus objetivos de información el nivel de precisión y exactitud que necesitan sus usuarios.', 0, 6),
    (30, 'Información no financiera e interna: refleja las actividades', 'La información no financiera e interna refleja las transacciones y hechos subyacentes dentro de límites aceptables.', 0, 6),
    (31, 'Cumplimiento: refleja leyes y regulaciones externas', 'Las leyes y regulaciones fijan las normas mínimas de conducta que la entidad integra en sus objetivos de cumplimiento.', 0, 6),
    (32, 'Cumplimiento: considera la tolerancia al riesgo', 'La dirección considera los niveles aceptables de variación en el logro de los objetivos de cumplimiento.', 0, 6),
    -- Principio 7
    (33, 'Incluye todos los niveles de la entidad', 'La organización identifica y evalúa los riesgos en la entidad y en sus divisiones, unidades operativas y funciones relevantes para sus objetivos.', 0, 7),
    (34, 'Analiza factores internos y externos', 'La identificación de riesgos considera los factores internos y externos y su efecto en el logro de los objetivos.', 0, 7),
    (35, 'Involucra a los niveles apropiados de la dirección', 'La organización cuenta con mecanismos de evaluación de riesgos en los que participan los niveles adecuados de la dirección.', 0, 7),
    (36, 'Estima la importancia de los riesgos identificados', 'Los riesgos identificados se analizan con un proceso que estima su importancia considerando su probabilidad e impacto.', 0, 7),
    (37, 'Determina cómo responder a los riesgos', 'La evaluación de riesgos considera cómo gestionar cada riesgo: aceptarlo, evitarlo, reducirlo o compartirlo.', 0, 7),
    -- Principio 8
    (38, 'Considera distintos tipos de fraude', 'La evaluación del riesgo de fraude considera la información fraudulenta, la pérdida de activos y la corrupción, entre otras conductas indebidas.', 0, 8),
    (39, 'Evalúa incentivos y presiones', 'La evaluación del riesgo de fraude considera los incentivos y presiones que podrían llevar a cometerlo.', 0, 8),
    (40, 'Evalúa las oportunidades', 'La evaluación del riesgo de fraude considera las oportunidades de uso no autorizado de activos, de alteración de registros u otros actos indebidos.', 0, 8),
    (41, 'Evalúa actitudes y justificaciones', 'La evaluación del riesgo de fraude considera cómo la dirección y el personal podrían incurrir en actos indebidos o justificarlos.', 0, 8),
    -- Principio 9
    (42, 'Evalúa cambios en el entorno externo', 'La identificación de riesgos considera los cambios en el entorno normativo, económico y físico en que opera la entidad.', 0, 9),
    (43, 'Evalúa cambios en el modelo de gestión', 'La organización considera el efecto de nuevos servicios, cambios en sus actividades, reorganizaciones y nuevas tecnologías.', 0, 9),
    (44, 'Evalúa cambios en la dirección', 'La organización considera los cambios de autoridades y directivos y sus actitudes y enfoques respecto del control interno.', 0, 9),
    -- Principio 10
    (45, 'Se integra con la evaluación de riesgos', 'Las actividades de control ayudan a asegurar que las respuestas a los riesgos se lleven a cabo.', 0, 10),
    (46, 'Considera factores propios de la entidad', 'La dirección considera cómo el entorno, la complejidad, la naturaleza y el alcance de sus operaciones influyen en la elección de las actividades de control.', 0, 10),
    (47, 'Determina los procesos relevantes', 'La dirección determina qué procesos relevantes requieren actividades de control.', 0, 10),
    (48, 'Evalúa una combinación de tipos de control', 'Las actividades de control combinan controles manuales y automatizados, preventivos y de detección.', 0, 10),
    (49, 'Considera en qué nivel se aplican los controles', 'La dirección considera las actividades de control en los distintos niveles de la entidad.', 0, 10),
    (50, 'Aborda la segregación de funciones', 'La dirección separa las funciones incompatibles y, cuando no es posible, define actividades de control alternativas.', 0, 10),
    -- Principio 11
    (51, 'Determina la dependencia entre procesos y controles de tecnología', 'La dirección comprende la relación entre los procesos, los controles automatizados y los controles generales de tecnología.', 0, 11),
    (52, 'Establece controles sobre la infraestructura tecnológica', 'La dirección define controles sobre la infraestructura tecnológica para asegurar la integridad, exactitud y disponibilidad del procesamiento.', 0, 11),
    (53, 'Establece controles sobre la gestión de la seguridad', 'La dirección define controles que limitan el acceso a la tecnología a los usuarios autorizados según sus funciones.', 0, 11),
    (54, 'Establece controles sobre adquisición, desarrollo y mantenimiento de tecnología', 'La dirección define controles sobre la adquisición, el desarrollo y el mantenimiento de la tecnología y su infraestructura.', 0, 11),
    -- Principio 12
    (55, 'Establece políticas y procedimientos para aplicar las directrices', 'La dirección incorpora los controles en los procesos y en las tareas diarias mediante políticas que fijan lo esperado y procedimientos que lo concretan.', 0, 12),
    (56, 'Asigna responsabilidades sobre políticas y procedimientos', 'La dirección asigna la responsabilidad por las actividades de control a quienes dirigen la unidad o función donde residen los riesgos.', 0, 12),
    (57, 'Se ejecuta oportunamente', 'El personal responsable realiza las actividades de control en el momento definido por las políticas y procedimientos.', 0, 12),
    (58, 'Adopta medidas correctivas', 'El personal responsable investiga y resuelve los asuntos detectados al ejecutar las actividades de control.', 0, 12),
    (59, 'Se ejecuta con personal competente', 'Personal competente y con autoridad suficiente realiza las actividades de control con diligencia y atención continua.', 0, 12),
    (60, 'Revisa las políticas y procedimientos', 'La dirección revisa periódicamente las actividades de control para confirmar su pertinencia y las actualiza cuando es necesario.', 0, 12),
    -- Principio 13
    (61, 'Identifica los requerimientos de información', 'Existe un proceso para identificar la información necesaria para el funcionamiento del control interno y el logro de los objetivos.', 0, 13),
    (62, 'Capta fuentes de datos internas y externas', 'Los sistemas de información captan datos de fuentes internas y externas.', 0, 13),
    (63, 'Procesa datos relevantes y los transforma en información', 'Los sistemas de información procesan los datos relevantes y los transforman en información útil.', 0, 13),
    (64, 'Mantiene la calidad durante el procesamiento', 'Los sistemas producen información oportuna, actual, exacta, completa, accesible, protegida y verificable, y se revisa su relevancia.', 0, 13),
    (65, 'Considera costos y beneficios', 'La naturaleza, cantidad y precisión de la información comunicada guardan proporción con los objetivos y los apoyan.', 0, 13),
    -- Principio 14
    (66, 'Comunica la información de control interno', 'Existe un proceso para comunicar la información que todo el personal necesita para comprender y cumplir sus responsabilidades de control interno.', 0, 14),
    (67, 'Comunica internamente con el consejo', 'La dirección y el consejo intercambian la información que ambos necesitan para cumplir sus funciones respecto de los objetivos.', 0, 14),
    (68, 'Habilita líneas de comunicación internas separadas', 'Existen canales independientes, como líneas de denuncia, que permiten comunicar de forma anónima o confidencial cuando los canales normales no funcionan.', 0, 14),
    (69, 'Elige el método de comunicación interna adecuado', 'El método de comunicación interna considera el momento, el público y la naturaleza de la información.', 0, 14),
    -- Principio 15
    (70, 'Comunica a los grupos de interés externos', 'Existen procesos para comunicar información relevante y oportuna a ciudadanos, usuarios, proveedores, reguladores, auditores y otros externos.', 0, 15),
    (71, 'Permite comunicaciones entrantes', 'Existen canales abiertos para recibir aportes de usuarios, proveedores, auditores, reguladores y otros, con información relevante para la dirección y el consejo.', 0, 15),
    (72, 'Comunica al consejo la información de terceros', 'La información relevante que surge de evaluaciones realizadas por terceros externos se comunica al consejo.', 0, 15),
    (73, 'Habilita líneas de comunicación externas separadas', 'Existen canales independientes, como líneas de denuncia, que permiten a terceros comunicar de forma anónima o confidencial.', 0, 15),
    (74, 'Elige el método de comunicación externa adecuado', 'El método de comunicación externa considera el momento, el público, la naturaleza de la información y los requisitos legales y normativos.', 0, 15),
    -- Principio 16
    (75, 'Combina evaluaciones continuas e independientes', 'La dirección mantiene un equilibrio entre evaluaciones continuas e independientes.', 0, 16),
    (76, 'Considera el ritmo de cambio', 'La dirección considera el ritmo de cambio de la entidad y de sus procesos al definir las evaluaciones.', 0, 16),
    (77, 'Establece un punto de partida', 'El diseño y el estado actual del control interno sirven de referencia para las evaluaciones continuas e independientes.', 0, 16),
    (78, 'Emplea personal con conocimientos', 'Quienes realizan las evaluaciones tienen conocimientos suficientes para comprender lo que evalúan.', 0, 16),
    (79, 'Se integra con los procesos', 'Las evaluaciones continuas forman parte de los procesos y se ajustan a las condiciones cambiantes.', 0, 16),
    (80, 'Ajusta el alcance y la frecuencia', 'La dirección ajusta el alcance y la frecuencia de las evaluaciones independientes según el riesgo.', 0, 16),
    (81, 'Evalúa con objetividad', 'Las evaluaciones independientes se realizan periódicamente para obtener una opinión objetiva.', 0, 16),
    -- Principio 17
    (82, 'Evalúa los resultados', 'La dirección y el consejo, según corresponda, evalúan los resultados de las evaluaciones continuas e independientes.', 0, 17),
    (83, 'Comunica las deficiencias', 'Las deficiencias se comunican a quienes deben corregirlas y, según corresponda, a la alta dirección y al consejo.', 0, 17),
    (84, 'Supervisa las medidas correctivas', 'La dirección hace seguimiento de que las deficiencias se corrijan oportunamente.', 0, 17);
